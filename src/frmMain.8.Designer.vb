Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.TabPage11.Controls.Add(Me.Label267)
        Me.TabPage11.Controls.Add(Me.Label268)
        Me.TabPage11.Location = New System.Drawing.Point(4, 34)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage11.TabIndex = 3
        Me.TabPage11.Text = "Shifting"
        Me.GroupBox28.Controls.Add(Me.Label382)
        Me.GroupBox28.Controls.Add(Me.Label386)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurPRND6)
        Me.GroupBox28.Controls.Add(Me.Label387)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurPRND5)
        Me.GroupBox28.Controls.Add(Me.Label414)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurPRND3)
        Me.GroupBox28.Controls.Add(Me.Label415)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurPRND2)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurPRND4)
        Me.GroupBox28.Controls.Add(Me.Label416)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurPRND1)
        Me.GroupBox28.Controls.Add(Me.Label445)
        Me.GroupBox28.Controls.Add(Me.Label400)
        Me.GroupBox28.Controls.Add(Me.Label401)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurTemp6)
        Me.GroupBox28.Controls.Add(Me.Label404)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurTemp5)
        Me.GroupBox28.Controls.Add(Me.Label405)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurTemp3)
        Me.GroupBox28.Controls.Add(Me.Label406)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurTemp2)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurTemp4)
        Me.GroupBox28.Controls.Add(Me.Label410)
        Me.GroupBox28.Controls.Add(Me.TBShiftDurTemp1)
        Me.GroupBox28.Controls.Add(Me.Label411)
        Me.GroupBox28.Location = New System.Drawing.Point(34, 242)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(897, 133)
        Me.GroupBox28.TabIndex = 526
        Me.GroupBox28.TabStop = False
        '
        'Label382
        '
        Me.Label382.AutoSize = True
        Me.Label382.Location = New System.Drawing.Point(14, 8)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(214, 15)
        Me.Label382.TabIndex = 509
        Me.Label382.Text = "PRND2L Shift Duration [MSx10] "
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label386.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label386.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label386.Location = New System.Drawing.Point(342, 35)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(55, 22)
        Me.Label386.TabIndex = 506
        Me.Label386.Text = "L"
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurPRND6
        '
        Me.TBShiftDurPRND6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurPRND6.Location = New System.Drawing.Point(342, 58)
        Me.TBShiftDurPRND6.MaxLength = 3
        Me.TBShiftDurPRND6.Name = "TBShiftDurPRND6"
        Me.TBShiftDurPRND6.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurPRND6.TabIndex = 508
        Me.TBShiftDurPRND6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label387.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label387.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label387.Location = New System.Drawing.Point(292, 35)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(50, 22)
        Me.Label387.TabIndex = 505
        Me.Label387.Text = "2"
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurPRND5
        '
        Me.TBShiftDurPRND5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurPRND5.Location = New System.Drawing.Point(292, 58)
        Me.TBShiftDurPRND5.MaxLength = 3
        Me.TBShiftDurPRND5.Name = "TBShiftDurPRND5"
        Me.TBShiftDurPRND5.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurPRND5.TabIndex = 507
        Me.TBShiftDurPRND5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label414.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label414.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label414.Location = New System.Drawing.Point(192, 35)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(50, 22)
        Me.Label414.TabIndex = 500
        Me.Label414.Text = "N"
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurPRND3
        '
        Me.TBShiftDurPRND3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurPRND3.Location = New System.Drawing.Point(192, 58)
        Me.TBShiftDurPRND3.MaxLength = 3
        Me.TBShiftDurPRND3.Name = "TBShiftDurPRND3"
        Me.TBShiftDurPRND3.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurPRND3.TabIndex = 503
        Me.TBShiftDurPRND3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label415
        '
        Me.Label415.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label415.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label415.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label415.Location = New System.Drawing.Point(142, 35)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(50, 22)
        Me.Label415.TabIndex = 499
        Me.Label415.Text = "R"
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurPRND2
        '
        Me.TBShiftDurPRND2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurPRND2.Location = New System.Drawing.Point(142, 58)
        Me.TBShiftDurPRND2.MaxLength = 3
        Me.TBShiftDurPRND2.Name = "TBShiftDurPRND2"
        Me.TBShiftDurPRND2.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurPRND2.TabIndex = 502
        Me.TBShiftDurPRND2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftDurPRND4
        '
        Me.TBShiftDurPRND4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurPRND4.Location = New System.Drawing.Point(242, 58)
        Me.TBShiftDurPRND4.MaxLength = 3
        Me.TBShiftDurPRND4.Name = "TBShiftDurPRND4"
        Me.TBShiftDurPRND4.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurPRND4.TabIndex = 504
        Me.TBShiftDurPRND4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label416.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label416.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label416.Location = New System.Drawing.Point(242, 35)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(50, 22)
        Me.Label416.TabIndex = 498
        Me.Label416.Text = "D"
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurPRND1
        '
        Me.TBShiftDurPRND1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurPRND1.Location = New System.Drawing.Point(92, 58)
        Me.TBShiftDurPRND1.MaxLength = 3
        Me.TBShiftDurPRND1.Name = "TBShiftDurPRND1"
        Me.TBShiftDurPRND1.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurPRND1.TabIndex = 501
        Me.TBShiftDurPRND1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label445.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label445.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label445.Location = New System.Drawing.Point(92, 35)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(50, 22)
        Me.Label445.TabIndex = 497
        Me.Label445.Text = "P"
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label400
        '
        Me.Label400.AutoSize = True
        Me.Label400.Location = New System.Drawing.Point(483, 8)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(311, 15)
        Me.Label400.TabIndex = 496
        Me.Label400.Text = "Temperature Correction [MSx10] (Additive Only)"
        '
        'Label401
        '
        Me.Label401.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label401.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label401.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label401.Location = New System.Drawing.Point(811, 35)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(55, 22)
        Me.Label401.TabIndex = 493
        Me.Label401.Text = "250F"
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurTemp6
        '
        Me.TBShiftDurTemp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurTemp6.Location = New System.Drawing.Point(811, 58)
        Me.TBShiftDurTemp6.MaxLength = 3
        Me.TBShiftDurTemp6.Name = "TBShiftDurTemp6"
        Me.TBShiftDurTemp6.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurTemp6.TabIndex = 495
        Me.TBShiftDurTemp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label404
        '
        Me.Label404.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label404.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label404.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label404.Location = New System.Drawing.Point(761, 35)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(50, 22)
        Me.Label404.TabIndex = 492
        Me.Label404.Text = "200F"
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurTemp5
        '
        Me.TBShiftDurTemp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurTemp5.Location = New System.Drawing.Point(761, 58)
        Me.TBShiftDurTemp5.MaxLength = 3
        Me.TBShiftDurTemp5.Name = "TBShiftDurTemp5"
        Me.TBShiftDurTemp5.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurTemp5.TabIndex = 494
        Me.TBShiftDurTemp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label405.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label405.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label405.Location = New System.Drawing.Point(661, 35)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(50, 22)
        Me.Label405.TabIndex = 487
        Me.Label405.Text = "100F"
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurTemp3
        '
        Me.TBShiftDurTemp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurTemp3.Location = New System.Drawing.Point(661, 58)
        Me.TBShiftDurTemp3.MaxLength = 3
        Me.TBShiftDurTemp3.Name = "TBShiftDurTemp3"
        Me.TBShiftDurTemp3.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurTemp3.TabIndex = 490
        Me.TBShiftDurTemp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label406
        '
        Me.Label406.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label406.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label406.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label406.Location = New System.Drawing.Point(611, 35)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(50, 22)
        Me.Label406.TabIndex = 486
        Me.Label406.Text = "50F"
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurTemp2
        '
        Me.TBShiftDurTemp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurTemp2.Location = New System.Drawing.Point(611, 58)
        Me.TBShiftDurTemp2.MaxLength = 3
        Me.TBShiftDurTemp2.Name = "TBShiftDurTemp2"
        Me.TBShiftDurTemp2.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurTemp2.TabIndex = 489
        Me.TBShiftDurTemp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftDurTemp4
        '
        Me.TBShiftDurTemp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurTemp4.Location = New System.Drawing.Point(711, 58)
        Me.TBShiftDurTemp4.MaxLength = 3
        Me.TBShiftDurTemp4.Name = "TBShiftDurTemp4"
        Me.TBShiftDurTemp4.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurTemp4.TabIndex = 491
        Me.TBShiftDurTemp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label410
        '
        Me.Label410.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label410.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label410.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label410.Location = New System.Drawing.Point(711, 35)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(50, 22)
        Me.Label410.TabIndex = 485
        Me.Label410.Text = "150F"
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftDurTemp1
        '
        Me.TBShiftDurTemp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftDurTemp1.Location = New System.Drawing.Point(561, 58)
        Me.TBShiftDurTemp1.MaxLength = 3
        Me.TBShiftDurTemp1.Name = "TBShiftDurTemp1"
        Me.TBShiftDurTemp1.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftDurTemp1.TabIndex = 488
        Me.TBShiftDurTemp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label411.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label411.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label411.Location = New System.Drawing.Point(561, 35)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(50, 22)
        Me.Label411.TabIndex = 484
        Me.Label411.Text = "0F"
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox65
        '
        Me.TextBox65.BackColor = System.Drawing.Color.Black
        Me.TextBox65.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox65.ForeColor = System.Drawing.Color.Lime
        Me.TextBox65.Location = New System.Drawing.Point(1050, 227)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.ReadOnly = True
        Me.TextBox65.Size = New System.Drawing.Size(80, 29)
        Me.TextBox65.TabIndex = 524
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox65.WordWrap = False
        '
        'TextBox66
        '
        Me.TextBox66.BackColor = System.Drawing.Color.Black
        Me.TextBox66.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox66.ForeColor = System.Drawing.Color.Lime
        Me.TextBox66.Location = New System.Drawing.Point(1050, 174)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.ReadOnly = True
        Me.TextBox66.Size = New System.Drawing.Size(80, 29)
        Me.TextBox66.TabIndex = 520
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox66.WordWrap = False
        '
        'TextBox67
        '
        Me.TextBox67.BackColor = System.Drawing.Color.Black
        Me.TextBox67.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox67.ForeColor = System.Drawing.Color.Lime
        Me.TextBox67.Location = New System.Drawing.Point(1050, 118)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.ReadOnly = True
        Me.TextBox67.Size = New System.Drawing.Size(80, 29)
        Me.TextBox67.TabIndex = 519
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox67.WordWrap = False
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.Black
        Me.TextBox68.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox68.ForeColor = System.Drawing.Color.Lime
        Me.TextBox68.Location = New System.Drawing.Point(1050, 62)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.Size = New System.Drawing.Size(80, 29)
        Me.TextBox68.TabIndex = 518
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox68.WordWrap = False
        '
        'Label464
        '
        Me.Label464.AutoSize = True
        Me.Label464.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label464.Location = New System.Drawing.Point(1063, 45)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(54, 20)
        Me.Label464.TabIndex = 521
        Me.Label464.Text = "FREQ"
        '
        'Label465
        '
        Me.Label465.AutoSize = True
        Me.Label465.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label465.Location = New System.Drawing.Point(1066, 102)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(53, 20)
        Me.Label465.TabIndex = 522
        Me.Label465.Text = "DUTY"
        '
        'Label466
        '
        Me.Label466.AutoSize = True
        Me.Label466.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label466.Location = New System.Drawing.Point(1068, 158)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(45, 20)
        Me.Label466.TabIndex = 523
        Me.Label466.Text = "DUR"
        '
        'Label467
        '
        Me.Label467.AutoSize = True
        Me.Label467.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label467.Location = New System.Drawing.Point(1060, 211)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(61, 20)
        Me.Label467.TabIndex = 525
        Me.Label467.Text = "VOLTS"
        '
        'TextBox57
        '
        Me.TextBox57.BackColor = System.Drawing.Color.Black
        Me.TextBox57.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox57.ForeColor = System.Drawing.Color.Lime
        Me.TextBox57.Location = New System.Drawing.Point(950, 227)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.ReadOnly = True
        Me.TextBox57.Size = New System.Drawing.Size(80, 29)
        Me.TextBox57.TabIndex = 516
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox57.WordWrap = False
        '
        'TextBox58
        '
        Me.TextBox58.BackColor = System.Drawing.Color.Black
        Me.TextBox58.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox58.ForeColor = System.Drawing.Color.Lime
        Me.TextBox58.Location = New System.Drawing.Point(950, 174)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.ReadOnly = True
        Me.TextBox58.Size = New System.Drawing.Size(80, 29)
        Me.TextBox58.TabIndex = 512
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox58.WordWrap = False
        '
        'TextBox59
        '
        Me.TextBox59.BackColor = System.Drawing.Color.Black
        Me.TextBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox59.ForeColor = System.Drawing.Color.Lime
        Me.TextBox59.Location = New System.Drawing.Point(950, 118)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.ReadOnly = True
        Me.TextBox59.Size = New System.Drawing.Size(80, 29)
        Me.TextBox59.TabIndex = 511
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox59.WordWrap = False
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.Color.Black
        Me.TextBox60.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox60.ForeColor = System.Drawing.Color.Lime
        Me.TextBox60.Location = New System.Drawing.Point(950, 62)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(80, 38)
        Me.TextBox60.TabIndex = 510
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox60.WordWrap = False
        '
        'Label444
        '
        Me.Label444.AutoSize = True
        Me.Label444.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label444.Location = New System.Drawing.Point(963, 45)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(56, 20)
        Me.Label444.TabIndex = 513
        Me.Label444.Text = "GEAR"
        '
        'Label457
        '
        Me.Label457.AutoSize = True
        Me.Label457.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label457.Location = New System.Drawing.Point(968, 102)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(44, 20)
        Me.Label457.TabIndex = 514
        Me.Label457.Text = "MPH"
        '
        'Label458
        '
        Me.Label458.AutoSize = True
        Me.Label458.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label458.Location = New System.Drawing.Point(968, 158)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(44, 20)
        Me.Label458.TabIndex = 515
        Me.Label458.Text = "RPM"
        '
        'Label459
        '
        Me.Label459.AutoSize = True
        Me.Label459.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label459.Location = New System.Drawing.Point(969, 211)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(39, 20)
        Me.Label459.TabIndex = 517
        Me.Label459.Text = "TPS"
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Location = New System.Drawing.Point(517, 31)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(276, 15)
        Me.Label269.TabIndex = 259
        Me.Label269.Text = "Down-Shift Duration [MSx10] (GEARxTPS)"
        Me.ToolTip1.SetToolTip(Me.Label269, "The shift durration is how long it takes the shift to complete, directly affects " & _
        "shift shock or flare")
        '
        'TBDnShiftDur30
        '
        Me.TBDnShiftDur30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur30.Location = New System.Drawing.Point(845, 177)
        Me.TBDnShiftDur30.MaxLength = 3
        Me.TBDnShiftDur30.Name = "TBDnShiftDur30"
        Me.TBDnShiftDur30.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur30.TabIndex = 244
        Me.TBDnShiftDur30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur29
        '
        Me.TBDnShiftDur29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur29.Location = New System.Drawing.Point(795, 177)
        Me.TBDnShiftDur29.MaxLength = 3
        Me.TBDnShiftDur29.Name = "TBDnShiftDur29"
        Me.TBDnShiftDur29.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur29.TabIndex = 243
        Me.TBDnShiftDur29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur24
        '
        Me.TBDnShiftDur24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur24.Location = New System.Drawing.Point(845, 154)
        Me.TBDnShiftDur24.MaxLength = 3
        Me.TBDnShiftDur24.Name = "TBDnShiftDur24"
        Me.TBDnShiftDur24.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur24.TabIndex = 242
        Me.TBDnShiftDur24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur23
        '
        Me.TBDnShiftDur23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur23.Location = New System.Drawing.Point(795, 154)
        Me.TBDnShiftDur23.MaxLength = 3
        Me.TBDnShiftDur23.Name = "TBDnShiftDur23"
        Me.TBDnShiftDur23.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur23.TabIndex = 241
        Me.TBDnShiftDur23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur18
        '
        Me.TBDnShiftDur18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur18.Location = New System.Drawing.Point(845, 131)
        Me.TBDnShiftDur18.MaxLength = 3
        Me.TBDnShiftDur18.Name = "TBDnShiftDur18"
        Me.TBDnShiftDur18.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur18.TabIndex = 240
        Me.TBDnShiftDur18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur17
        '
        Me.TBDnShiftDur17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur17.Location = New System.Drawing.Point(795, 131)
        Me.TBDnShiftDur17.MaxLength = 3
        Me.TBDnShiftDur17.Name = "TBDnShiftDur17"
        Me.TBDnShiftDur17.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur17.TabIndex = 239
        Me.TBDnShiftDur17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label388.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label388.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label388.Location = New System.Drawing.Point(845, 62)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(55, 22)
        Me.Label388.TabIndex = 234
        Me.Label388.Text = "100%"
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDur12
        '
        Me.TBDnShiftDur12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur12.Location = New System.Drawing.Point(845, 108)
        Me.TBDnShiftDur12.MaxLength = 3
        Me.TBDnShiftDur12.Name = "TBDnShiftDur12"
        Me.TBDnShiftDur12.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur12.TabIndex = 238
        Me.TBDnShiftDur12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur6
        '
        Me.TBDnShiftDur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur6.Location = New System.Drawing.Point(845, 85)
        Me.TBDnShiftDur6.MaxLength = 3
        Me.TBDnShiftDur6.Name = "TBDnShiftDur6"
        Me.TBDnShiftDur6.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur6.TabIndex = 236
        Me.TBDnShiftDur6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label389
        '
        Me.Label389.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label389.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label389.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label389.Location = New System.Drawing.Point(795, 62)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(50, 22)
        Me.Label389.TabIndex = 233
        Me.Label389.Text = "80%"
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDur11
        '
        Me.TBDnShiftDur11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur11.Location = New System.Drawing.Point(795, 108)
        Me.TBDnShiftDur11.MaxLength = 3
        Me.TBDnShiftDur11.Name = "TBDnShiftDur11"
        Me.TBDnShiftDur11.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur11.TabIndex = 237
        Me.TBDnShiftDur11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur5
        '
        Me.TBDnShiftDur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur5.Location = New System.Drawing.Point(795, 85)
        Me.TBDnShiftDur5.MaxLength = 3
        Me.TBDnShiftDur5.Name = "TBDnShiftDur5"
        Me.TBDnShiftDur5.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur5.TabIndex = 235
        Me.TBDnShiftDur5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur27
        '
        Me.TBDnShiftDur27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur27.Location = New System.Drawing.Point(695, 177)
        Me.TBDnShiftDur27.MaxLength = 3
        Me.TBDnShiftDur27.Name = "TBDnShiftDur27"
        Me.TBDnShiftDur27.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur27.TabIndex = 231
        Me.TBDnShiftDur27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur21
        '
        Me.TBDnShiftDur21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur21.Location = New System.Drawing.Point(695, 154)
        Me.TBDnShiftDur21.MaxLength = 3
        Me.TBDnShiftDur21.Name = "TBDnShiftDur21"
        Me.TBDnShiftDur21.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur21.TabIndex = 227
        Me.TBDnShiftDur21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur26
        '
        Me.TBDnShiftDur26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur26.Location = New System.Drawing.Point(645, 177)
        Me.TBDnShiftDur26.MaxLength = 3
        Me.TBDnShiftDur26.Name = "TBDnShiftDur26"
        Me.TBDnShiftDur26.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur26.TabIndex = 230
        Me.TBDnShiftDur26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur28
        '
        Me.TBDnShiftDur28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur28.Location = New System.Drawing.Point(745, 177)
        Me.TBDnShiftDur28.MaxLength = 3
        Me.TBDnShiftDur28.Name = "TBDnShiftDur28"
        Me.TBDnShiftDur28.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur28.TabIndex = 232
        Me.TBDnShiftDur28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur22
        '
        Me.TBDnShiftDur22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur22.Location = New System.Drawing.Point(745, 154)
        Me.TBDnShiftDur22.MaxLength = 3
        Me.TBDnShiftDur22.Name = "TBDnShiftDur22"
        Me.TBDnShiftDur22.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur22.TabIndex = 228
        Me.TBDnShiftDur22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur25
        '
        Me.TBDnShiftDur25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur25.Location = New System.Drawing.Point(595, 177)
        Me.TBDnShiftDur25.MaxLength = 3
        Me.TBDnShiftDur25.Name = "TBDnShiftDur25"
        Me.TBDnShiftDur25.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur25.TabIndex = 229
        Me.TBDnShiftDur25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label390.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label390.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label390.ForeColor = System.Drawing.Color.Black
        Me.Label390.Location = New System.Drawing.Point(520, 178)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(75, 22)
        Me.Label390.TabIndex = 210
        Me.Label390.Text = "6 -> 5 ="
        '
        'TBDnShiftDur16
        '
        Me.TBDnShiftDur16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur16.Location = New System.Drawing.Point(745, 131)
        Me.TBDnShiftDur16.MaxLength = 3
        Me.TBDnShiftDur16.Name = "TBDnShiftDur16"
        Me.TBDnShiftDur16.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur16.TabIndex = 224
        Me.TBDnShiftDur16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur20
        '
        Me.TBDnShiftDur20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur20.Location = New System.Drawing.Point(645, 154)
        Me.TBDnShiftDur20.MaxLength = 3
        Me.TBDnShiftDur20.Name = "TBDnShiftDur20"
        Me.TBDnShiftDur20.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur20.TabIndex = 226
        Me.TBDnShiftDur20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur19
        '
        Me.TBDnShiftDur19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur19.Location = New System.Drawing.Point(595, 154)
        Me.TBDnShiftDur19.MaxLength = 3
        Me.TBDnShiftDur19.Name = "TBDnShiftDur19"
        Me.TBDnShiftDur19.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur19.TabIndex = 225
        Me.TBDnShiftDur19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label391.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label391.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label391.ForeColor = System.Drawing.Color.Black
        Me.Label391.Location = New System.Drawing.Point(520, 155)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(75, 22)
        Me.Label391.TabIndex = 209
        Me.Label391.Text = "5 -> 4 ="
        '
        'TBDnShiftDur13
        '
        Me.TBDnShiftDur13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur13.Location = New System.Drawing.Point(595, 131)
        Me.TBDnShiftDur13.MaxLength = 3
        Me.TBDnShiftDur13.Name = "TBDnShiftDur13"
        Me.TBDnShiftDur13.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur13.TabIndex = 221
        Me.TBDnShiftDur13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur15
        '
        Me.TBDnShiftDur15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur15.Location = New System.Drawing.Point(695, 131)
        Me.TBDnShiftDur15.MaxLength = 3
        Me.TBDnShiftDur15.Name = "TBDnShiftDur15"
        Me.TBDnShiftDur15.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur15.TabIndex = 223
        Me.TBDnShiftDur15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label392.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label392.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label392.ForeColor = System.Drawing.Color.Black
        Me.Label392.Location = New System.Drawing.Point(520, 132)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(75, 22)
        Me.Label392.TabIndex = 207
        Me.Label392.Text = "4 -> 3 ="
        '
        'TBDnShiftDur14
        '
        Me.TBDnShiftDur14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur14.Location = New System.Drawing.Point(645, 131)
        Me.TBDnShiftDur14.MaxLength = 3
        Me.TBDnShiftDur14.Name = "TBDnShiftDur14"
        Me.TBDnShiftDur14.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur14.TabIndex = 222
        Me.TBDnShiftDur14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur9
        '
        Me.TBDnShiftDur9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur9.Location = New System.Drawing.Point(695, 108)
        Me.TBDnShiftDur9.MaxLength = 3
        Me.TBDnShiftDur9.Name = "TBDnShiftDur9"
        Me.TBDnShiftDur9.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur9.TabIndex = 219
        Me.TBDnShiftDur9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label393.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label393.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label393.Location = New System.Drawing.Point(695, 62)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(50, 22)
        Me.Label393.TabIndex = 212
        Me.Label393.Text = "40%"
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDur3
        '
        Me.TBDnShiftDur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur3.Location = New System.Drawing.Point(695, 85)
        Me.TBDnShiftDur3.MaxLength = 3
        Me.TBDnShiftDur3.Name = "TBDnShiftDur3"
        Me.TBDnShiftDur3.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur3.TabIndex = 215
        Me.TBDnShiftDur3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label394.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label394.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label394.Location = New System.Drawing.Point(645, 62)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(50, 22)
        Me.Label394.TabIndex = 211
        Me.Label394.Text = "20%"
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDur8
        '
        Me.TBDnShiftDur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur8.Location = New System.Drawing.Point(645, 108)
        Me.TBDnShiftDur8.MaxLength = 3
        Me.TBDnShiftDur8.Name = "TBDnShiftDur8"
        Me.TBDnShiftDur8.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur8.TabIndex = 218
        Me.TBDnShiftDur8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur2
        '
        Me.TBDnShiftDur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur2.Location = New System.Drawing.Point(645, 85)
        Me.TBDnShiftDur2.MaxLength = 3
        Me.TBDnShiftDur2.Name = "TBDnShiftDur2"
        Me.TBDnShiftDur2.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur2.TabIndex = 214
        Me.TBDnShiftDur2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur10
        '
        Me.TBDnShiftDur10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur10.Location = New System.Drawing.Point(745, 108)
        Me.TBDnShiftDur10.MaxLength = 3
        Me.TBDnShiftDur10.Name = "TBDnShiftDur10"
        Me.TBDnShiftDur10.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur10.TabIndex = 220
        Me.TBDnShiftDur10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur4
        '
        Me.TBDnShiftDur4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur4.Location = New System.Drawing.Point(745, 85)
        Me.TBDnShiftDur4.MaxLength = 3
        Me.TBDnShiftDur4.Name = "TBDnShiftDur4"
        Me.TBDnShiftDur4.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur4.TabIndex = 216
        Me.TBDnShiftDur4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label395
        '
        Me.Label395.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label395.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label395.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label395.Location = New System.Drawing.Point(745, 62)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(50, 22)
        Me.Label395.TabIndex = 208
        Me.Label395.Text = "60%"
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDur7
        '
        Me.TBDnShiftDur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur7.Location = New System.Drawing.Point(595, 108)
        Me.TBDnShiftDur7.MaxLength = 3
        Me.TBDnShiftDur7.Name = "TBDnShiftDur7"
        Me.TBDnShiftDur7.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur7.TabIndex = 217
        Me.TBDnShiftDur7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDur1
        '
        Me.TBDnShiftDur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDur1.Location = New System.Drawing.Point(595, 85)
        Me.TBDnShiftDur1.MaxLength = 3
        Me.TBDnShiftDur1.Name = "TBDnShiftDur1"
        Me.TBDnShiftDur1.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDur1.TabIndex = 213
        Me.TBDnShiftDur1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label396
        '
        Me.Label396.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label396.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label396.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label396.ForeColor = System.Drawing.Color.Black
        Me.Label396.Location = New System.Drawing.Point(520, 109)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(75, 22)
        Me.Label396.TabIndex = 206
        Me.Label396.Text = "3 -> 2 ="
        '
        'Label397
        '
        Me.Label397.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label397.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label397.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label397.ForeColor = System.Drawing.Color.Black
        Me.Label397.Location = New System.Drawing.Point(520, 86)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(75, 22)
        Me.Label397.TabIndex = 205
        Me.Label397.Text = "2 -> 1 ="
        '
        'Label398
        '
        Me.Label398.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label398.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label398.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label398.Location = New System.Drawing.Point(595, 62)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(50, 22)
        Me.Label398.TabIndex = 204
        Me.Label398.Text = "0%"
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label385
        '
        Me.Label385.AutoSize = True
        Me.Label385.Location = New System.Drawing.Point(48, 31)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(258, 15)
        Me.Label385.TabIndex = 203
        Me.Label385.Text = "Up-Shift Duration [MSx10] (GEARxTPS)"
        Me.ToolTip1.SetToolTip(Me.Label385, "The shift durration is how long it takes the shift to complete, directly affects " & _
        "shift shock or flare.")
        '
        'TBUpShiftDur30
        '
        Me.TBUpShiftDur30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur30.Location = New System.Drawing.Point(376, 178)
        Me.TBUpShiftDur30.MaxLength = 3
        Me.TBUpShiftDur30.Name = "TBUpShiftDur30"
        Me.TBUpShiftDur30.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur30.TabIndex = 175
        Me.TBUpShiftDur30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur29
        '
        Me.TBUpShiftDur29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur29.Location = New System.Drawing.Point(326, 178)
        Me.TBUpShiftDur29.MaxLength = 3
        Me.TBUpShiftDur29.Name = "TBUpShiftDur29"
        Me.TBUpShiftDur29.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur29.TabIndex = 174
        Me.TBUpShiftDur29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur24
        '
        Me.TBUpShiftDur24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur24.Location = New System.Drawing.Point(376, 155)
        Me.TBUpShiftDur24.MaxLength = 3
        Me.TBUpShiftDur24.Name = "TBUpShiftDur24"
        Me.TBUpShiftDur24.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur24.TabIndex = 171
        Me.TBUpShiftDur24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur23
        '
        Me.TBUpShiftDur23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur23.Location = New System.Drawing.Point(326, 155)
        Me.TBUpShiftDur23.MaxLength = 3
        Me.TBUpShiftDur23.Name = "TBUpShiftDur23"
        Me.TBUpShiftDur23.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur23.TabIndex = 170
        Me.TBUpShiftDur23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur18
        '
        Me.TBUpShiftDur18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur18.Location = New System.Drawing.Point(376, 132)
        Me.TBUpShiftDur18.MaxLength = 3
        Me.TBUpShiftDur18.Name = "TBUpShiftDur18"
        Me.TBUpShiftDur18.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur18.TabIndex = 167
        Me.TBUpShiftDur18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur17
        '
        Me.TBUpShiftDur17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur17.Location = New System.Drawing.Point(326, 132)
        Me.TBUpShiftDur17.MaxLength = 3
        Me.TBUpShiftDur17.Name = "TBUpShiftDur17"
        Me.TBUpShiftDur17.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur17.TabIndex = 166
        Me.TBUpShiftDur17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label369.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label369.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label369.Location = New System.Drawing.Point(376, 63)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(55, 22)
        Me.Label369.TabIndex = 156
        Me.Label369.Text = "100%"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDur12
        '
        Me.TBUpShiftDur12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur12.Location = New System.Drawing.Point(376, 109)
        Me.TBUpShiftDur12.MaxLength = 3
        Me.TBUpShiftDur12.Name = "TBUpShiftDur12"
        Me.TBUpShiftDur12.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur12.TabIndex = 163
        Me.TBUpShiftDur12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur6
        '
        Me.TBUpShiftDur6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur6.Location = New System.Drawing.Point(376, 86)
        Me.TBUpShiftDur6.MaxLength = 3
        Me.TBUpShiftDur6.Name = "TBUpShiftDur6"
        Me.TBUpShiftDur6.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur6.TabIndex = 159
        Me.TBUpShiftDur6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label371.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label371.Location = New System.Drawing.Point(326, 63)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(50, 22)
        Me.Label371.TabIndex = 152
        Me.Label371.Text = "80%"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDur11
        '
        Me.TBUpShiftDur11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur11.Location = New System.Drawing.Point(326, 109)
        Me.TBUpShiftDur11.MaxLength = 3
        Me.TBUpShiftDur11.Name = "TBUpShiftDur11"
        Me.TBUpShiftDur11.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur11.TabIndex = 162
        Me.TBUpShiftDur11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur5
        '
        Me.TBUpShiftDur5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur5.Location = New System.Drawing.Point(326, 86)
        Me.TBUpShiftDur5.MaxLength = 3
        Me.TBUpShiftDur5.Name = "TBUpShiftDur5"
        Me.TBUpShiftDur5.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur5.TabIndex = 158
        Me.TBUpShiftDur5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur27
        '
        Me.TBUpShiftDur27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur27.Location = New System.Drawing.Point(226, 178)
        Me.TBUpShiftDur27.MaxLength = 3
        Me.TBUpShiftDur27.Name = "TBUpShiftDur27"
        Me.TBUpShiftDur27.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur27.TabIndex = 147
        Me.TBUpShiftDur27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur21
        '
        Me.TBUpShiftDur21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur21.Location = New System.Drawing.Point(226, 155)
        Me.TBUpShiftDur21.MaxLength = 3
        Me.TBUpShiftDur21.Name = "TBUpShiftDur21"
        Me.TBUpShiftDur21.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur21.TabIndex = 143
        Me.TBUpShiftDur21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur26
        '
        Me.TBUpShiftDur26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur26.Location = New System.Drawing.Point(176, 178)
        Me.TBUpShiftDur26.MaxLength = 3
        Me.TBUpShiftDur26.Name = "TBUpShiftDur26"
        Me.TBUpShiftDur26.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur26.TabIndex = 146
        Me.TBUpShiftDur26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur28
        '
        Me.TBUpShiftDur28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur28.Location = New System.Drawing.Point(276, 178)
        Me.TBUpShiftDur28.MaxLength = 3
        Me.TBUpShiftDur28.Name = "TBUpShiftDur28"
        Me.TBUpShiftDur28.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur28.TabIndex = 148
        Me.TBUpShiftDur28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur22
        '
        Me.TBUpShiftDur22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur22.Location = New System.Drawing.Point(276, 155)
        Me.TBUpShiftDur22.MaxLength = 3
        Me.TBUpShiftDur22.Name = "TBUpShiftDur22"
        Me.TBUpShiftDur22.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur22.TabIndex = 144
        Me.TBUpShiftDur22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur25
        '
        Me.TBUpShiftDur25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur25.Location = New System.Drawing.Point(126, 178)
        Me.TBUpShiftDur25.MaxLength = 3
        Me.TBUpShiftDur25.Name = "TBUpShiftDur25"
        Me.TBUpShiftDur25.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur25.TabIndex = 145
        Me.TBUpShiftDur25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label260.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.Black
        Me.Label260.Location = New System.Drawing.Point(51, 179)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(75, 22)
        Me.Label260.TabIndex = 126
        Me.Label260.Text = "5 -> 6 ="
        '
        'TBUpShiftDur16
        '
        Me.TBUpShiftDur16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur16.Location = New System.Drawing.Point(276, 132)
        Me.TBUpShiftDur16.MaxLength = 3
        Me.TBUpShiftDur16.Name = "TBUpShiftDur16"
        Me.TBUpShiftDur16.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur16.TabIndex = 140
        Me.TBUpShiftDur16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur20
        '
        Me.TBUpShiftDur20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur20.Location = New System.Drawing.Point(176, 155)
        Me.TBUpShiftDur20.MaxLength = 3
        Me.TBUpShiftDur20.Name = "TBUpShiftDur20"
        Me.TBUpShiftDur20.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur20.TabIndex = 142
        Me.TBUpShiftDur20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDur19
        '
        Me.TBUpShiftDur19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
