Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.TBDnShiftDuty30.MaxLength = 3
        Me.TBDnShiftDuty30.Name = "TBDnShiftDuty30"
        Me.TBDnShiftDuty30.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty30.TabIndex = 591
        Me.TBDnShiftDuty30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty29
        '
        Me.TBDnShiftDuty29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty29.Location = New System.Drawing.Point(795, 177)
        Me.TBDnShiftDuty29.MaxLength = 3
        Me.TBDnShiftDuty29.Name = "TBDnShiftDuty29"
        Me.TBDnShiftDuty29.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty29.TabIndex = 590
        Me.TBDnShiftDuty29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty24
        '
        Me.TBDnShiftDuty24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty24.Location = New System.Drawing.Point(845, 154)
        Me.TBDnShiftDuty24.MaxLength = 3
        Me.TBDnShiftDuty24.Name = "TBDnShiftDuty24"
        Me.TBDnShiftDuty24.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty24.TabIndex = 589
        Me.TBDnShiftDuty24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty23
        '
        Me.TBDnShiftDuty23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty23.Location = New System.Drawing.Point(795, 154)
        Me.TBDnShiftDuty23.MaxLength = 3
        Me.TBDnShiftDuty23.Name = "TBDnShiftDuty23"
        Me.TBDnShiftDuty23.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty23.TabIndex = 588
        Me.TBDnShiftDuty23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty18
        '
        Me.TBDnShiftDuty18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty18.Location = New System.Drawing.Point(845, 131)
        Me.TBDnShiftDuty18.MaxLength = 3
        Me.TBDnShiftDuty18.Name = "TBDnShiftDuty18"
        Me.TBDnShiftDuty18.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty18.TabIndex = 587
        Me.TBDnShiftDuty18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty17
        '
        Me.TBDnShiftDuty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty17.Location = New System.Drawing.Point(795, 131)
        Me.TBDnShiftDuty17.MaxLength = 3
        Me.TBDnShiftDuty17.Name = "TBDnShiftDuty17"
        Me.TBDnShiftDuty17.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty17.TabIndex = 586
        Me.TBDnShiftDuty17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label418
        '
        Me.Label418.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label418.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label418.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label418.Location = New System.Drawing.Point(845, 62)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(55, 22)
        Me.Label418.TabIndex = 581
        Me.Label418.Text = "100%"
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDuty12
        '
        Me.TBDnShiftDuty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty12.Location = New System.Drawing.Point(845, 108)
        Me.TBDnShiftDuty12.MaxLength = 3
        Me.TBDnShiftDuty12.Name = "TBDnShiftDuty12"
        Me.TBDnShiftDuty12.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty12.TabIndex = 585
        Me.TBDnShiftDuty12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty6
        '
        Me.TBDnShiftDuty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty6.Location = New System.Drawing.Point(845, 85)
        Me.TBDnShiftDuty6.MaxLength = 3
        Me.TBDnShiftDuty6.Name = "TBDnShiftDuty6"
        Me.TBDnShiftDuty6.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty6.TabIndex = 583
        Me.TBDnShiftDuty6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label419.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label419.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label419.Location = New System.Drawing.Point(795, 62)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(50, 22)
        Me.Label419.TabIndex = 580
        Me.Label419.Text = "80%"
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDuty11
        '
        Me.TBDnShiftDuty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty11.Location = New System.Drawing.Point(795, 108)
        Me.TBDnShiftDuty11.MaxLength = 3
        Me.TBDnShiftDuty11.Name = "TBDnShiftDuty11"
        Me.TBDnShiftDuty11.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty11.TabIndex = 584
        Me.TBDnShiftDuty11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty5
        '
        Me.TBDnShiftDuty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty5.Location = New System.Drawing.Point(795, 85)
        Me.TBDnShiftDuty5.MaxLength = 3
        Me.TBDnShiftDuty5.Name = "TBDnShiftDuty5"
        Me.TBDnShiftDuty5.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty5.TabIndex = 582
        Me.TBDnShiftDuty5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty27
        '
        Me.TBDnShiftDuty27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty27.Location = New System.Drawing.Point(695, 177)
        Me.TBDnShiftDuty27.MaxLength = 3
        Me.TBDnShiftDuty27.Name = "TBDnShiftDuty27"
        Me.TBDnShiftDuty27.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty27.TabIndex = 578
        Me.TBDnShiftDuty27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty21
        '
        Me.TBDnShiftDuty21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty21.Location = New System.Drawing.Point(695, 154)
        Me.TBDnShiftDuty21.MaxLength = 3
        Me.TBDnShiftDuty21.Name = "TBDnShiftDuty21"
        Me.TBDnShiftDuty21.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty21.TabIndex = 574
        Me.TBDnShiftDuty21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty26
        '
        Me.TBDnShiftDuty26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty26.Location = New System.Drawing.Point(645, 177)
        Me.TBDnShiftDuty26.MaxLength = 3
        Me.TBDnShiftDuty26.Name = "TBDnShiftDuty26"
        Me.TBDnShiftDuty26.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty26.TabIndex = 577
        Me.TBDnShiftDuty26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty28
        '
        Me.TBDnShiftDuty28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty28.Location = New System.Drawing.Point(745, 177)
        Me.TBDnShiftDuty28.MaxLength = 3
        Me.TBDnShiftDuty28.Name = "TBDnShiftDuty28"
        Me.TBDnShiftDuty28.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty28.TabIndex = 579
        Me.TBDnShiftDuty28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty22
        '
        Me.TBDnShiftDuty22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty22.Location = New System.Drawing.Point(745, 154)
        Me.TBDnShiftDuty22.MaxLength = 3
        Me.TBDnShiftDuty22.Name = "TBDnShiftDuty22"
        Me.TBDnShiftDuty22.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty22.TabIndex = 575
        Me.TBDnShiftDuty22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty25
        '
        Me.TBDnShiftDuty25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty25.Location = New System.Drawing.Point(595, 177)
        Me.TBDnShiftDuty25.MaxLength = 3
        Me.TBDnShiftDuty25.Name = "TBDnShiftDuty25"
        Me.TBDnShiftDuty25.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty25.TabIndex = 576
        Me.TBDnShiftDuty25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label420.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label420.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label420.ForeColor = System.Drawing.Color.Black
        Me.Label420.Location = New System.Drawing.Point(520, 178)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(75, 22)
        Me.Label420.TabIndex = 557
        Me.Label420.Text = "6 -> 5 ="
        '
        'TBDnShiftDuty16
        '
        Me.TBDnShiftDuty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty16.Location = New System.Drawing.Point(745, 131)
        Me.TBDnShiftDuty16.MaxLength = 3
        Me.TBDnShiftDuty16.Name = "TBDnShiftDuty16"
        Me.TBDnShiftDuty16.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty16.TabIndex = 571
        Me.TBDnShiftDuty16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty20
        '
        Me.TBDnShiftDuty20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty20.Location = New System.Drawing.Point(645, 154)
        Me.TBDnShiftDuty20.MaxLength = 3
        Me.TBDnShiftDuty20.Name = "TBDnShiftDuty20"
        Me.TBDnShiftDuty20.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty20.TabIndex = 573
        Me.TBDnShiftDuty20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty19
        '
        Me.TBDnShiftDuty19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty19.Location = New System.Drawing.Point(595, 154)
        Me.TBDnShiftDuty19.MaxLength = 3
        Me.TBDnShiftDuty19.Name = "TBDnShiftDuty19"
        Me.TBDnShiftDuty19.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty19.TabIndex = 572
        Me.TBDnShiftDuty19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label421.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label421.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label421.ForeColor = System.Drawing.Color.Black
        Me.Label421.Location = New System.Drawing.Point(520, 155)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(75, 22)
        Me.Label421.TabIndex = 556
        Me.Label421.Text = "5 -> 4 ="
        '
        'TBDnShiftDuty13
        '
        Me.TBDnShiftDuty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty13.Location = New System.Drawing.Point(595, 131)
        Me.TBDnShiftDuty13.MaxLength = 3
        Me.TBDnShiftDuty13.Name = "TBDnShiftDuty13"
        Me.TBDnShiftDuty13.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty13.TabIndex = 568
        Me.TBDnShiftDuty13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty15
        '
        Me.TBDnShiftDuty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty15.Location = New System.Drawing.Point(695, 131)
        Me.TBDnShiftDuty15.MaxLength = 3
        Me.TBDnShiftDuty15.Name = "TBDnShiftDuty15"
        Me.TBDnShiftDuty15.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty15.TabIndex = 570
        Me.TBDnShiftDuty15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label422.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label422.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label422.ForeColor = System.Drawing.Color.Black
        Me.Label422.Location = New System.Drawing.Point(520, 132)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(75, 22)
        Me.Label422.TabIndex = 554
        Me.Label422.Text = "4 -> 3 ="
        '
        'TBDnShiftDuty14
        '
        Me.TBDnShiftDuty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty14.Location = New System.Drawing.Point(645, 131)
        Me.TBDnShiftDuty14.MaxLength = 3
        Me.TBDnShiftDuty14.Name = "TBDnShiftDuty14"
        Me.TBDnShiftDuty14.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty14.TabIndex = 569
        Me.TBDnShiftDuty14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty9
        '
        Me.TBDnShiftDuty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty9.Location = New System.Drawing.Point(695, 108)
        Me.TBDnShiftDuty9.MaxLength = 3
        Me.TBDnShiftDuty9.Name = "TBDnShiftDuty9"
        Me.TBDnShiftDuty9.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty9.TabIndex = 566
        Me.TBDnShiftDuty9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label423
        '
        Me.Label423.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label423.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label423.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label423.Location = New System.Drawing.Point(695, 62)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(50, 22)
        Me.Label423.TabIndex = 559
        Me.Label423.Text = "40%"
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDuty3
        '
        Me.TBDnShiftDuty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty3.Location = New System.Drawing.Point(695, 85)
        Me.TBDnShiftDuty3.MaxLength = 3
        Me.TBDnShiftDuty3.Name = "TBDnShiftDuty3"
        Me.TBDnShiftDuty3.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty3.TabIndex = 562
        Me.TBDnShiftDuty3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label424.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label424.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label424.Location = New System.Drawing.Point(645, 62)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(50, 22)
        Me.Label424.TabIndex = 558
        Me.Label424.Text = "20%"
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDuty8
        '
        Me.TBDnShiftDuty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty8.Location = New System.Drawing.Point(645, 108)
        Me.TBDnShiftDuty8.MaxLength = 3
        Me.TBDnShiftDuty8.Name = "TBDnShiftDuty8"
        Me.TBDnShiftDuty8.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty8.TabIndex = 565
        Me.TBDnShiftDuty8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty2
        '
        Me.TBDnShiftDuty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty2.Location = New System.Drawing.Point(645, 85)
        Me.TBDnShiftDuty2.MaxLength = 3
        Me.TBDnShiftDuty2.Name = "TBDnShiftDuty2"
        Me.TBDnShiftDuty2.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty2.TabIndex = 561
        Me.TBDnShiftDuty2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty10
        '
        Me.TBDnShiftDuty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty10.Location = New System.Drawing.Point(745, 108)
        Me.TBDnShiftDuty10.MaxLength = 3
        Me.TBDnShiftDuty10.Name = "TBDnShiftDuty10"
        Me.TBDnShiftDuty10.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty10.TabIndex = 567
        Me.TBDnShiftDuty10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty4
        '
        Me.TBDnShiftDuty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty4.Location = New System.Drawing.Point(745, 85)
        Me.TBDnShiftDuty4.MaxLength = 3
        Me.TBDnShiftDuty4.Name = "TBDnShiftDuty4"
        Me.TBDnShiftDuty4.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty4.TabIndex = 563
        Me.TBDnShiftDuty4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label425.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label425.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label425.Location = New System.Drawing.Point(745, 62)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(50, 22)
        Me.Label425.TabIndex = 555
        Me.Label425.Text = "60%"
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBDnShiftDuty7
        '
        Me.TBDnShiftDuty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty7.Location = New System.Drawing.Point(595, 108)
        Me.TBDnShiftDuty7.MaxLength = 3
        Me.TBDnShiftDuty7.Name = "TBDnShiftDuty7"
        Me.TBDnShiftDuty7.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty7.TabIndex = 564
        Me.TBDnShiftDuty7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBDnShiftDuty1
        '
        Me.TBDnShiftDuty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBDnShiftDuty1.Location = New System.Drawing.Point(595, 85)
        Me.TBDnShiftDuty1.MaxLength = 3
        Me.TBDnShiftDuty1.Name = "TBDnShiftDuty1"
        Me.TBDnShiftDuty1.Size = New System.Drawing.Size(50, 23)
        Me.TBDnShiftDuty1.TabIndex = 560
        Me.TBDnShiftDuty1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label426.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label426.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label426.ForeColor = System.Drawing.Color.Black
        Me.Label426.Location = New System.Drawing.Point(520, 109)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(75, 22)
        Me.Label426.TabIndex = 553
        Me.Label426.Text = "3 -> 2 ="
        '
        'Label427
        '
        Me.Label427.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label427.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label427.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label427.ForeColor = System.Drawing.Color.Black
        Me.Label427.Location = New System.Drawing.Point(520, 86)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(75, 22)
        Me.Label427.TabIndex = 552
        Me.Label427.Text = "2 -> 1 ="
        '
        'Label428
        '
        Me.Label428.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label428.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label428.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label428.Location = New System.Drawing.Point(595, 62)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(50, 22)
        Me.Label428.TabIndex = 551
        Me.Label428.Text = "0%"
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label429
        '
        Me.Label429.AutoSize = True
        Me.Label429.Location = New System.Drawing.Point(48, 31)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(237, 15)
        Me.Label429.TabIndex = 550
        Me.Label429.Text = "Up-Shift Duty Cycle [%] (GEARxTPS)"
        Me.ToolTip1.SetToolTip(Me.Label429, "This is the duty cycle used while actively up-shifting, based on throttle positio" & _
                "n.")
        '
        'TBUpShiftDuty30
        '
        Me.TBUpShiftDuty30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty30.Location = New System.Drawing.Point(376, 178)
        Me.TBUpShiftDuty30.MaxLength = 3
        Me.TBUpShiftDuty30.Name = "TBUpShiftDuty30"
        Me.TBUpShiftDuty30.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty30.TabIndex = 549
        Me.TBUpShiftDuty30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty29
        '
        Me.TBUpShiftDuty29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty29.Location = New System.Drawing.Point(326, 178)
        Me.TBUpShiftDuty29.MaxLength = 3
        Me.TBUpShiftDuty29.Name = "TBUpShiftDuty29"
        Me.TBUpShiftDuty29.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty29.TabIndex = 548
        Me.TBUpShiftDuty29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty24
        '
        Me.TBUpShiftDuty24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty24.Location = New System.Drawing.Point(376, 155)
        Me.TBUpShiftDuty24.MaxLength = 3
        Me.TBUpShiftDuty24.Name = "TBUpShiftDuty24"
        Me.TBUpShiftDuty24.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty24.TabIndex = 547
        Me.TBUpShiftDuty24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty23
        '
        Me.TBUpShiftDuty23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty23.Location = New System.Drawing.Point(326, 155)
        Me.TBUpShiftDuty23.MaxLength = 3
        Me.TBUpShiftDuty23.Name = "TBUpShiftDuty23"
        Me.TBUpShiftDuty23.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty23.TabIndex = 546
        Me.TBUpShiftDuty23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty18
        '
        Me.TBUpShiftDuty18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty18.Location = New System.Drawing.Point(376, 132)
        Me.TBUpShiftDuty18.MaxLength = 3
        Me.TBUpShiftDuty18.Name = "TBUpShiftDuty18"
        Me.TBUpShiftDuty18.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty18.TabIndex = 545
        Me.TBUpShiftDuty18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty17
        '
        Me.TBUpShiftDuty17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty17.Location = New System.Drawing.Point(326, 132)
        Me.TBUpShiftDuty17.MaxLength = 3
        Me.TBUpShiftDuty17.Name = "TBUpShiftDuty17"
        Me.TBUpShiftDuty17.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty17.TabIndex = 544
        Me.TBUpShiftDuty17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label430
        '
        Me.Label430.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label430.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label430.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label430.Location = New System.Drawing.Point(376, 63)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(55, 22)
        Me.Label430.TabIndex = 539
        Me.Label430.Text = "100%"
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDuty12
        '
        Me.TBUpShiftDuty12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty12.Location = New System.Drawing.Point(376, 109)
        Me.TBUpShiftDuty12.MaxLength = 3
        Me.TBUpShiftDuty12.Name = "TBUpShiftDuty12"
        Me.TBUpShiftDuty12.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty12.TabIndex = 543
        Me.TBUpShiftDuty12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty6
        '
        Me.TBUpShiftDuty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty6.Location = New System.Drawing.Point(376, 86)
        Me.TBUpShiftDuty6.MaxLength = 3
        Me.TBUpShiftDuty6.Name = "TBUpShiftDuty6"
        Me.TBUpShiftDuty6.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty6.TabIndex = 541
        Me.TBUpShiftDuty6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label431
        '
        Me.Label431.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label431.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label431.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label431.Location = New System.Drawing.Point(326, 63)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(50, 22)
        Me.Label431.TabIndex = 538
        Me.Label431.Text = "80%"
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDuty11
        '
        Me.TBUpShiftDuty11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty11.Location = New System.Drawing.Point(326, 109)
        Me.TBUpShiftDuty11.MaxLength = 3
        Me.TBUpShiftDuty11.Name = "TBUpShiftDuty11"
        Me.TBUpShiftDuty11.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty11.TabIndex = 542
        Me.TBUpShiftDuty11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty5
        '
        Me.TBUpShiftDuty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty5.Location = New System.Drawing.Point(326, 86)
        Me.TBUpShiftDuty5.MaxLength = 3
        Me.TBUpShiftDuty5.Name = "TBUpShiftDuty5"
        Me.TBUpShiftDuty5.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty5.TabIndex = 540
        Me.TBUpShiftDuty5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty27
        '
        Me.TBUpShiftDuty27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty27.Location = New System.Drawing.Point(226, 178)
        Me.TBUpShiftDuty27.MaxLength = 3
        Me.TBUpShiftDuty27.Name = "TBUpShiftDuty27"
        Me.TBUpShiftDuty27.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty27.TabIndex = 536
        Me.TBUpShiftDuty27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty21
        '
        Me.TBUpShiftDuty21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty21.Location = New System.Drawing.Point(226, 155)
        Me.TBUpShiftDuty21.MaxLength = 3
        Me.TBUpShiftDuty21.Name = "TBUpShiftDuty21"
        Me.TBUpShiftDuty21.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty21.TabIndex = 532
        Me.TBUpShiftDuty21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty26
        '
        Me.TBUpShiftDuty26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty26.Location = New System.Drawing.Point(176, 178)
        Me.TBUpShiftDuty26.MaxLength = 3
        Me.TBUpShiftDuty26.Name = "TBUpShiftDuty26"
        Me.TBUpShiftDuty26.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty26.TabIndex = 535
        Me.TBUpShiftDuty26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty28
        '
        Me.TBUpShiftDuty28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty28.Location = New System.Drawing.Point(276, 178)
        Me.TBUpShiftDuty28.MaxLength = 3
        Me.TBUpShiftDuty28.Name = "TBUpShiftDuty28"
        Me.TBUpShiftDuty28.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty28.TabIndex = 537
        Me.TBUpShiftDuty28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty22
        '
        Me.TBUpShiftDuty22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty22.Location = New System.Drawing.Point(276, 155)
        Me.TBUpShiftDuty22.MaxLength = 3
        Me.TBUpShiftDuty22.Name = "TBUpShiftDuty22"
        Me.TBUpShiftDuty22.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty22.TabIndex = 533
        Me.TBUpShiftDuty22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty25
        '
        Me.TBUpShiftDuty25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty25.Location = New System.Drawing.Point(126, 178)
        Me.TBUpShiftDuty25.MaxLength = 3
        Me.TBUpShiftDuty25.Name = "TBUpShiftDuty25"
        Me.TBUpShiftDuty25.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty25.TabIndex = 534
        Me.TBUpShiftDuty25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label432
        '
        Me.Label432.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label432.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label432.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label432.ForeColor = System.Drawing.Color.Black
        Me.Label432.Location = New System.Drawing.Point(51, 179)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(75, 22)
        Me.Label432.TabIndex = 515
        Me.Label432.Text = "5 -> 6 ="
        '
        'TBUpShiftDuty16
        '
        Me.TBUpShiftDuty16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty16.Location = New System.Drawing.Point(276, 132)
        Me.TBUpShiftDuty16.MaxLength = 3
        Me.TBUpShiftDuty16.Name = "TBUpShiftDuty16"
        Me.TBUpShiftDuty16.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty16.TabIndex = 529
        Me.TBUpShiftDuty16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty20
        '
        Me.TBUpShiftDuty20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty20.Location = New System.Drawing.Point(176, 155)
        Me.TBUpShiftDuty20.MaxLength = 3
        Me.TBUpShiftDuty20.Name = "TBUpShiftDuty20"
        Me.TBUpShiftDuty20.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty20.TabIndex = 531
        Me.TBUpShiftDuty20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty19
        '
        Me.TBUpShiftDuty19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty19.Location = New System.Drawing.Point(126, 155)
        Me.TBUpShiftDuty19.MaxLength = 3
        Me.TBUpShiftDuty19.Name = "TBUpShiftDuty19"
        Me.TBUpShiftDuty19.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty19.TabIndex = 530
        Me.TBUpShiftDuty19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label433
        '
        Me.Label433.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label433.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label433.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label433.ForeColor = System.Drawing.Color.Black
        Me.Label433.Location = New System.Drawing.Point(51, 156)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(75, 22)
        Me.Label433.TabIndex = 514
        Me.Label433.Text = "4 -> 5 ="
        '
        'TBUpShiftDuty13
        '
        Me.TBUpShiftDuty13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty13.Location = New System.Drawing.Point(126, 132)
        Me.TBUpShiftDuty13.MaxLength = 3
        Me.TBUpShiftDuty13.Name = "TBUpShiftDuty13"
        Me.TBUpShiftDuty13.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty13.TabIndex = 526
        Me.TBUpShiftDuty13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty15
        '
        Me.TBUpShiftDuty15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty15.Location = New System.Drawing.Point(226, 132)
        Me.TBUpShiftDuty15.MaxLength = 3
        Me.TBUpShiftDuty15.Name = "TBUpShiftDuty15"
        Me.TBUpShiftDuty15.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty15.TabIndex = 528
        Me.TBUpShiftDuty15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label434.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label434.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label434.ForeColor = System.Drawing.Color.Black
        Me.Label434.Location = New System.Drawing.Point(51, 133)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(75, 22)
        Me.Label434.TabIndex = 512
        Me.Label434.Text = "3 -> 4 ="
        '
        'TBUpShiftDuty14
        '
        Me.TBUpShiftDuty14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty14.Location = New System.Drawing.Point(176, 132)
        Me.TBUpShiftDuty14.MaxLength = 3
        Me.TBUpShiftDuty14.Name = "TBUpShiftDuty14"
        Me.TBUpShiftDuty14.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty14.TabIndex = 527
        Me.TBUpShiftDuty14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty9
        '
        Me.TBUpShiftDuty9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty9.Location = New System.Drawing.Point(226, 109)
        Me.TBUpShiftDuty9.MaxLength = 3
        Me.TBUpShiftDuty9.Name = "TBUpShiftDuty9"
        Me.TBUpShiftDuty9.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty9.TabIndex = 524
        Me.TBUpShiftDuty9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label435
        '
        Me.Label435.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label435.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label435.Location = New System.Drawing.Point(226, 63)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(50, 22)
        Me.Label435.TabIndex = 517
        Me.Label435.Text = "40%"
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDuty3
        '
        Me.TBUpShiftDuty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty3.Location = New System.Drawing.Point(226, 86)
        Me.TBUpShiftDuty3.MaxLength = 3
        Me.TBUpShiftDuty3.Name = "TBUpShiftDuty3"
        Me.TBUpShiftDuty3.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty3.TabIndex = 520
        Me.TBUpShiftDuty3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label436.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label436.Location = New System.Drawing.Point(176, 63)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(50, 22)
        Me.Label436.TabIndex = 516
        Me.Label436.Text = "20%"
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDuty8
        '
        Me.TBUpShiftDuty8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty8.Location = New System.Drawing.Point(176, 109)
        Me.TBUpShiftDuty8.MaxLength = 3
        Me.TBUpShiftDuty8.Name = "TBUpShiftDuty8"
        Me.TBUpShiftDuty8.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty8.TabIndex = 523
        Me.TBUpShiftDuty8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty2
        '
        Me.TBUpShiftDuty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty2.Location = New System.Drawing.Point(176, 86)
        Me.TBUpShiftDuty2.MaxLength = 3
        Me.TBUpShiftDuty2.Name = "TBUpShiftDuty2"
        Me.TBUpShiftDuty2.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty2.TabIndex = 519
        Me.TBUpShiftDuty2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty10
        '
        Me.TBUpShiftDuty10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty10.Location = New System.Drawing.Point(276, 109)
        Me.TBUpShiftDuty10.MaxLength = 3
        Me.TBUpShiftDuty10.Name = "TBUpShiftDuty10"
        Me.TBUpShiftDuty10.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty10.TabIndex = 525
        Me.TBUpShiftDuty10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty4
        '
        Me.TBUpShiftDuty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty4.Location = New System.Drawing.Point(276, 86)
        Me.TBUpShiftDuty4.MaxLength = 3
        Me.TBUpShiftDuty4.Name = "TBUpShiftDuty4"
        Me.TBUpShiftDuty4.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty4.TabIndex = 521
        Me.TBUpShiftDuty4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label437
        '
        Me.Label437.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label437.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label437.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label437.Location = New System.Drawing.Point(276, 63)
        Me.Label437.Name = "Label437"
        Me.Label437.Size = New System.Drawing.Size(50, 22)
        Me.Label437.TabIndex = 513
        Me.Label437.Text = "60%"
        Me.Label437.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBUpShiftDuty7
        '
        Me.TBUpShiftDuty7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty7.Location = New System.Drawing.Point(126, 109)
        Me.TBUpShiftDuty7.MaxLength = 3
        Me.TBUpShiftDuty7.Name = "TBUpShiftDuty7"
        Me.TBUpShiftDuty7.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty7.TabIndex = 522
        Me.TBUpShiftDuty7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBUpShiftDuty1
        '
        Me.TBUpShiftDuty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDuty1.Location = New System.Drawing.Point(126, 86)
        Me.TBUpShiftDuty1.MaxLength = 3
        Me.TBUpShiftDuty1.Name = "TBUpShiftDuty1"
        Me.TBUpShiftDuty1.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDuty1.TabIndex = 518
        Me.TBUpShiftDuty1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label438
        '
        Me.Label438.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label438.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label438.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label438.ForeColor = System.Drawing.Color.Black
        Me.Label438.Location = New System.Drawing.Point(51, 110)
        Me.Label438.Name = "Label438"
        Me.Label438.Size = New System.Drawing.Size(75, 22)
        Me.Label438.TabIndex = 511
        Me.Label438.Text = "2 -> 3 ="
        '
        'Label439
        '
        Me.Label439.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label439.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label439.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label439.ForeColor = System.Drawing.Color.Black
        Me.Label439.Location = New System.Drawing.Point(51, 87)
        Me.Label439.Name = "Label439"
        Me.Label439.Size = New System.Drawing.Size(75, 22)
        Me.Label439.TabIndex = 510
        Me.Label439.Text = "1 -> 2 ="
        '
        'Label440
        '
        Me.Label440.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label440.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label440.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label440.Location = New System.Drawing.Point(126, 63)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(50, 22)
        Me.Label440.TabIndex = 509
        Me.Label440.Text = "0%"
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label384
        '
        Me.Label384.AutoSize = True
        Me.Label384.Location = New System.Drawing.Point(48, 248)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(215, 15)
        Me.Label384.TabIndex = 265
        Me.Label384.Text = "Base Duty Cycle [%] (BASExTPS)"
        Me.ToolTip1.SetToolTip(Me.Label384, "This is the duty cycle used when a shift is not being performed, based on throttl" & _
                "e position.")
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label373.Location = New System.Drawing.Point(376, 277)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(55, 22)
        Me.Label373.TabIndex = 233
        Me.Label373.Text = "100%"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDuty6
        '
        Me.TBBaseDuty6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDuty6.Location = New System.Drawing.Point(376, 300)
        Me.TBBaseDuty6.MaxLength = 3
        Me.TBBaseDuty6.Name = "TBBaseDuty6"
        Me.TBBaseDuty6.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDuty6.TabIndex = 235
        Me.TBBaseDuty6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label374.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label374.Location = New System.Drawing.Point(326, 277)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(50, 22)
        Me.Label374.TabIndex = 232
        Me.Label374.Text = "80%"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDuty5
        '
        Me.TBBaseDuty5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDuty5.Location = New System.Drawing.Point(326, 300)
        Me.TBBaseDuty5.MaxLength = 3
        Me.TBBaseDuty5.Name = "TBBaseDuty5"
        Me.TBBaseDuty5.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDuty5.TabIndex = 234
        Me.TBBaseDuty5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label378.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label378.Location = New System.Drawing.Point(226, 277)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(50, 22)
        Me.Label378.TabIndex = 211
        Me.Label378.Text = "40%"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDuty3
        '
        Me.TBBaseDuty3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDuty3.Location = New System.Drawing.Point(226, 300)
        Me.TBBaseDuty3.MaxLength = 3
        Me.TBBaseDuty3.Name = "TBBaseDuty3"
        Me.TBBaseDuty3.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDuty3.TabIndex = 214
        Me.TBBaseDuty3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label379.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label379.Location = New System.Drawing.Point(176, 277)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(50, 22)
        Me.Label379.TabIndex = 210
        Me.Label379.Text = "20%"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDuty2
        '
        Me.TBBaseDuty2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDuty2.Location = New System.Drawing.Point(176, 300)
        Me.TBBaseDuty2.MaxLength = 3
        Me.TBBaseDuty2.Name = "TBBaseDuty2"
        Me.TBBaseDuty2.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDuty2.TabIndex = 213
        Me.TBBaseDuty2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBBaseDuty4
        '
        Me.TBBaseDuty4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDuty4.Location = New System.Drawing.Point(276, 300)
        Me.TBBaseDuty4.MaxLength = 3
        Me.TBBaseDuty4.Name = "TBBaseDuty4"
        Me.TBBaseDuty4.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDuty4.TabIndex = 215
        Me.TBBaseDuty4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label380.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label380.Location = New System.Drawing.Point(276, 277)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(50, 22)
        Me.Label380.TabIndex = 207
        Me.Label380.Text = "60%"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBBaseDuty1
        '
        Me.TBBaseDuty1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBBaseDuty1.Location = New System.Drawing.Point(126, 300)
        Me.TBBaseDuty1.MaxLength = 3
        Me.TBBaseDuty1.Name = "TBBaseDuty1"
        Me.TBBaseDuty1.Size = New System.Drawing.Size(50, 23)
        Me.TBBaseDuty1.TabIndex = 212
        Me.TBBaseDuty1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label383.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label383.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label383.Location = New System.Drawing.Point(126, 277)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(50, 22)
        Me.Label383.TabIndex = 203
        Me.Label383.Text = "0%"
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TabPage11
        '
        Me.TabPage11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage11.Controls.Add(Me.GroupBox28)
        Me.TabPage11.Controls.Add(Me.TextBox65)
        Me.TabPage11.Controls.Add(Me.TextBox66)
        Me.TabPage11.Controls.Add(Me.TextBox67)
        Me.TabPage11.Controls.Add(Me.TextBox68)
        Me.TabPage11.Controls.Add(Me.Label464)
        Me.TabPage11.Controls.Add(Me.Label465)
        Me.TabPage11.Controls.Add(Me.Label466)
        Me.TabPage11.Controls.Add(Me.Label467)
        Me.TabPage11.Controls.Add(Me.TextBox57)
        Me.TabPage11.Controls.Add(Me.TextBox58)
        Me.TabPage11.Controls.Add(Me.TextBox59)
        Me.TabPage11.Controls.Add(Me.TextBox60)
        Me.TabPage11.Controls.Add(Me.Label444)
        Me.TabPage11.Controls.Add(Me.Label457)
        Me.TabPage11.Controls.Add(Me.Label458)
        Me.TabPage11.Controls.Add(Me.Label459)
        Me.TabPage11.Controls.Add(Me.Label269)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur30)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur29)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur24)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur23)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur18)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur17)
        Me.TabPage11.Controls.Add(Me.Label388)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur12)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur6)
        Me.TabPage11.Controls.Add(Me.Label389)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur11)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur5)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur27)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur21)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur26)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur28)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur22)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur25)
        Me.TabPage11.Controls.Add(Me.Label390)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur16)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur20)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur19)
        Me.TabPage11.Controls.Add(Me.Label391)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur13)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur15)
        Me.TabPage11.Controls.Add(Me.Label392)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur14)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur9)
        Me.TabPage11.Controls.Add(Me.Label393)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur3)
        Me.TabPage11.Controls.Add(Me.Label394)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur8)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur2)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur10)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur4)
        Me.TabPage11.Controls.Add(Me.Label395)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur7)
        Me.TabPage11.Controls.Add(Me.TBDnShiftDur1)
        Me.TabPage11.Controls.Add(Me.Label396)
        Me.TabPage11.Controls.Add(Me.Label397)
        Me.TabPage11.Controls.Add(Me.Label398)
        Me.TabPage11.Controls.Add(Me.Label385)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur30)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur29)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur24)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur23)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur18)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur17)
        Me.TabPage11.Controls.Add(Me.Label369)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur12)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur6)
        Me.TabPage11.Controls.Add(Me.Label371)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur11)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur5)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur27)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur21)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur26)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur28)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur22)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur25)
        Me.TabPage11.Controls.Add(Me.Label260)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur16)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur20)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur19)
        Me.TabPage11.Controls.Add(Me.Label261)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur13)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur15)
        Me.TabPage11.Controls.Add(Me.Label262)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur14)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur9)
        Me.TabPage11.Controls.Add(Me.Label263)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur3)
        Me.TabPage11.Controls.Add(Me.Label264)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur8)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur2)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur10)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur4)
        Me.TabPage11.Controls.Add(Me.Label265)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur7)
        Me.TabPage11.Controls.Add(Me.TBUpShiftDur1)
        Me.TabPage11.Controls.Add(Me.Label266)
    End Sub

End Class
