Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TBUpShiftDur19.Location = New System.Drawing.Point(126, 155)
        Me.TBUpShiftDur19.MaxLength = 3
        Me.TBUpShiftDur19.Name = "TBUpShiftDur19"
        Me.TBUpShiftDur19.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur19.TabIndex = 141
        Me.TBUpShiftDur19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label261.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label261.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Black
        Me.Label261.Location = New System.Drawing.Point(51, 156)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(75, 22)
        Me.Label261.TabIndex = 125
        Me.Label261.Text = "4 -> 5 ="
        Me.TBUpShiftDur13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur13.Location = New System.Drawing.Point(126, 132)
        Me.TBUpShiftDur13.MaxLength = 3
        Me.TBUpShiftDur13.Name = "TBUpShiftDur13"
        Me.TBUpShiftDur13.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur13.TabIndex = 137
        Me.TBUpShiftDur13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBUpShiftDur15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur15.Location = New System.Drawing.Point(226, 132)
        Me.TBUpShiftDur15.MaxLength = 3
        Me.TBUpShiftDur15.Name = "TBUpShiftDur15"
        Me.TBUpShiftDur15.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur15.TabIndex = 139
        Me.TBUpShiftDur15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label262.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label262.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Black
        Me.Label262.Location = New System.Drawing.Point(51, 133)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(75, 22)
        Me.Label262.TabIndex = 123
        Me.Label262.Text = "3 -> 4 ="
        Me.TBUpShiftDur14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur14.Location = New System.Drawing.Point(176, 132)
        Me.TBUpShiftDur14.MaxLength = 3
        Me.TBUpShiftDur14.Name = "TBUpShiftDur14"
        Me.TBUpShiftDur14.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur14.TabIndex = 138
        Me.TBUpShiftDur14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBUpShiftDur9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur9.Location = New System.Drawing.Point(226, 109)
        Me.TBUpShiftDur9.MaxLength = 3
        Me.TBUpShiftDur9.Name = "TBUpShiftDur9"
        Me.TBUpShiftDur9.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur9.TabIndex = 135
        Me.TBUpShiftDur9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label263.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label263.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label263.Location = New System.Drawing.Point(226, 63)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(50, 22)
        Me.Label263.TabIndex = 128
        Me.Label263.Text = "40%"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TBUpShiftDur3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur3.Location = New System.Drawing.Point(226, 86)
        Me.TBUpShiftDur3.MaxLength = 3
        Me.TBUpShiftDur3.Name = "TBUpShiftDur3"
        Me.TBUpShiftDur3.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur3.TabIndex = 131
        Me.TBUpShiftDur3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label264.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label264.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label264.Location = New System.Drawing.Point(176, 63)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(50, 22)
        Me.Label264.TabIndex = 127
        Me.Label264.Text = "20%"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TBUpShiftDur8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur8.Location = New System.Drawing.Point(176, 109)
        Me.TBUpShiftDur8.MaxLength = 3
        Me.TBUpShiftDur8.Name = "TBUpShiftDur8"
        Me.TBUpShiftDur8.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur8.TabIndex = 134
        Me.TBUpShiftDur8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBUpShiftDur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur2.Location = New System.Drawing.Point(176, 86)
        Me.TBUpShiftDur2.MaxLength = 3
        Me.TBUpShiftDur2.Name = "TBUpShiftDur2"
        Me.TBUpShiftDur2.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur2.TabIndex = 130
        Me.TBUpShiftDur2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBUpShiftDur10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur10.Location = New System.Drawing.Point(276, 109)
        Me.TBUpShiftDur10.MaxLength = 3
        Me.TBUpShiftDur10.Name = "TBUpShiftDur10"
        Me.TBUpShiftDur10.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur10.TabIndex = 136
        Me.TBUpShiftDur10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBUpShiftDur4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur4.Location = New System.Drawing.Point(276, 86)
        Me.TBUpShiftDur4.MaxLength = 3
        Me.TBUpShiftDur4.Name = "TBUpShiftDur4"
        Me.TBUpShiftDur4.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur4.TabIndex = 132
        Me.TBUpShiftDur4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label265.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label265.Location = New System.Drawing.Point(276, 63)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(50, 22)
        Me.Label265.TabIndex = 124
        Me.Label265.Text = "60%"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TBUpShiftDur7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur7.Location = New System.Drawing.Point(126, 109)
        Me.TBUpShiftDur7.MaxLength = 3
        Me.TBUpShiftDur7.Name = "TBUpShiftDur7"
        Me.TBUpShiftDur7.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur7.TabIndex = 133
        Me.TBUpShiftDur7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TBUpShiftDur1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBUpShiftDur1.Location = New System.Drawing.Point(126, 86)
        Me.TBUpShiftDur1.MaxLength = 3
        Me.TBUpShiftDur1.Name = "TBUpShiftDur1"
        Me.TBUpShiftDur1.Size = New System.Drawing.Size(50, 23)
        Me.TBUpShiftDur1.TabIndex = 129
        Me.TBUpShiftDur1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label266.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Black
        Me.Label266.Location = New System.Drawing.Point(51, 110)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(75, 22)
        Me.Label266.TabIndex = 122
        Me.Label266.Text = "2 -> 3 ="
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label267.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Black
        Me.Label267.Location = New System.Drawing.Point(51, 87)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(75, 22)
        Me.Label267.TabIndex = 121
        Me.Label267.Text = "1 -> 2 ="
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label268.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label268.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label268.Location = New System.Drawing.Point(126, 63)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(50, 22)
        Me.Label268.TabIndex = 120
        Me.Label268.Text = "0%"
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TabPage9.Controls.Add(Me.GroupBox36)
        Me.TabPage9.Location = New System.Drawing.Point(4, 34)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage9.TabIndex = 1
        Me.TabPage9.Text = "Classic"
        Me.TabPage9.UseVisualStyleBackColor = True
        Me.GroupBox36.Controls.Add(Me.GroupBoxPCSdownshift2)
        Me.GroupBox36.Controls.Add(Me.GroupBoxPCSdownshift)
        Me.GroupBox36.Controls.Add(Me.GroupBoxPCSupshift)
        Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox36.Location = New System.Drawing.Point(18, 11)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(552, 420)
        Me.GroupBox36.TabIndex = 2
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "Soft Shift Configuration"
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcsTmpDnPost)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcsTmpDnPre)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label299)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcsTpsDnPost)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcsTpsDnPre)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label300)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label303)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label304)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPCS32Post)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPCS21Post)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Panel17)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcs21Pre)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Panel1)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Panel2)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label200)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcs32Pre)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.CheckBoxSoftManDnShift)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label14)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.CheckBoxSoftDownShift)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.Label15)
        Me.GroupBoxPCSdownshift2.Controls.Add(Me.TextBoxPcsDownTps)
        Me.GroupBoxPCSdownshift2.Location = New System.Drawing.Point(282, 26)
        Me.GroupBoxPCSdownshift2.Name = "GroupBoxPCSdownshift2"
        Me.GroupBoxPCSdownshift2.Size = New System.Drawing.Size(260, 388)
        Me.GroupBoxPCSdownshift2.TabIndex = 9
        Me.GroupBoxPCSdownshift2.TabStop = False
        Me.GroupBoxPCSdownshift2.Text = "Downshift Soft Shift Config"
        Me.TextBoxPcsTmpDnPost.Location = New System.Drawing.Point(170, 136)
        Me.TextBoxPcsTmpDnPost.Name = "TextBoxPcsTmpDnPost"
        Me.TextBoxPcsTmpDnPost.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTmpDnPost.TabIndex = 38
        Me.TextBoxPcsTmpDnPost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTmpDnPost.WordWrap = False
        Me.TextBoxPcsTmpDnPre.Location = New System.Drawing.Point(100, 136)
        Me.TextBoxPcsTmpDnPre.Name = "TextBoxPcsTmpDnPre"
        Me.TextBoxPcsTmpDnPre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTmpDnPre.TabIndex = 37
        Me.TextBoxPcsTmpDnPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTmpDnPre.WordWrap = False
        Me.Label299.AutoSize = True
        Me.Label299.Location = New System.Drawing.Point(6, 140)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(84, 15)
        Me.Label299.TabIndex = 36
        Me.Label299.Text = "Temp scale = "
        Me.TextBoxPcsTpsDnPost.Location = New System.Drawing.Point(170, 107)
        Me.TextBoxPcsTpsDnPost.Name = "TextBoxPcsTpsDnPost"
        Me.TextBoxPcsTpsDnPost.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTpsDnPost.TabIndex = 35
        Me.TextBoxPcsTpsDnPost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTpsDnPost.WordWrap = False
        Me.TextBoxPcsTpsDnPre.Location = New System.Drawing.Point(100, 107)
        Me.TextBoxPcsTpsDnPre.Name = "TextBoxPcsTpsDnPre"
        Me.TextBoxPcsTpsDnPre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTpsDnPre.TabIndex = 34
        Me.TextBoxPcsTpsDnPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTpsDnPre.WordWrap = False
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(8, 111)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(75, 15)
        Me.Label300.TabIndex = 33
        Me.Label300.Text = "TPS scale = "
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label303.Location = New System.Drawing.Point(176, 91)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(50, 13)
        Me.Label303.TabIndex = 32
        Me.Label303.Text = "Post-shift"
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(109, 91)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(45, 13)
        Me.Label304.TabIndex = 31
        Me.Label304.Text = "Pre-shift"
        Me.TextBoxPCS32Post.Location = New System.Drawing.Point(170, 195)
        Me.TextBoxPCS32Post.Name = "TextBoxPCS32Post"
        Me.TextBoxPCS32Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS32Post.TabIndex = 28
        Me.TextBoxPCS32Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS32Post.WordWrap = False
        Me.TextBoxPCS21Post.Location = New System.Drawing.Point(170, 165)
        Me.TextBoxPCS21Post.Name = "TextBoxPCS21Post"
        Me.TextBoxPCS21Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS21Post.TabIndex = 27
        Me.TextBoxPCS21Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS21Post.WordWrap = False
        Me.Panel17.Controls.Add(Me.TextBoxPCS43Post)
        Me.Panel17.Controls.Add(Me.Label198)
        Me.Panel17.Controls.Add(Me.TextBoxPcs43Pre)
        Me.Panel17.Location = New System.Drawing.Point(0, 222)
        Me.Panel17.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(238, 32)
        Me.Panel17.TabIndex = 26
        Me.TextBoxPCS43Post.Location = New System.Drawing.Point(170, 6)
        Me.TextBoxPCS43Post.Name = "TextBoxPCS43Post"
        Me.TextBoxPCS43Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS43Post.TabIndex = 26
        Me.TextBoxPCS43Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS43Post.WordWrap = False
        Me.Label198.AutoSize = True
        Me.Label198.Location = New System.Drawing.Point(1, 8)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(98, 15)
        Me.Label198.TabIndex = 22
        Me.Label198.Text = "Down-Shift 4-3 ="
        Me.TextBoxPcs43Pre.Location = New System.Drawing.Point(100, 6)
        Me.TextBoxPcs43Pre.Name = "TextBoxPcs43Pre"
        Me.TextBoxPcs43Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs43Pre.TabIndex = 20
        Me.TextBoxPcs43Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs43Pre.WordWrap = False
        Me.TextBoxPcs21Pre.Location = New System.Drawing.Point(100, 165)
        Me.TextBoxPcs21Pre.Name = "TextBoxPcs21Pre"
        Me.TextBoxPcs21Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs21Pre.TabIndex = 25
        Me.TextBoxPcs21Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs21Pre.WordWrap = False
        Me.Panel1.Controls.Add(Me.TextBoxPCS65Post)
        Me.Panel1.Controls.Add(Me.Label196)
        Me.Panel1.Controls.Add(Me.TextBoxPcs65Pre)
        Me.Panel1.Location = New System.Drawing.Point(0, 287)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(238, 37)
        Me.Panel1.TabIndex = 24
        Me.TextBoxPCS65Post.Location = New System.Drawing.Point(170, 4)
        Me.TextBoxPCS65Post.Name = "TextBoxPCS65Post"
        Me.TextBoxPCS65Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS65Post.TabIndex = 26
        Me.TextBoxPCS65Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS65Post.WordWrap = False
        Me.Label196.AutoSize = True
        Me.Label196.Location = New System.Drawing.Point(1, 7)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(98, 15)
        Me.Label196.TabIndex = 16
        Me.Label196.Text = "Down-Shift 6-5 ="
        Me.TextBoxPcs65Pre.Location = New System.Drawing.Point(100, 4)
        Me.TextBoxPcs65Pre.Name = "TextBoxPcs65Pre"
        Me.TextBoxPcs65Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs65Pre.TabIndex = 12
        Me.TextBoxPcs65Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs65Pre.WordWrap = False
        Me.Panel2.Controls.Add(Me.TextBoxPCS54Post)
        Me.Panel2.Controls.Add(Me.Label197)
        Me.Panel2.Controls.Add(Me.TextBoxPcs54Pre)
        Me.Panel2.Location = New System.Drawing.Point(0, 253)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(238, 30)
        Me.Panel2.TabIndex = 23
        Me.TextBoxPCS54Post.Location = New System.Drawing.Point(170, 6)
        Me.TextBoxPCS54Post.Name = "TextBoxPCS54Post"
        Me.TextBoxPCS54Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS54Post.TabIndex = 26
        Me.TextBoxPCS54Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS54Post.WordWrap = False
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(1, 9)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(98, 15)
        Me.Label197.TabIndex = 15
        Me.Label197.Text = "Down-Shift 5-4 ="
        Me.TextBoxPcs54Pre.Location = New System.Drawing.Point(100, 6)
        Me.TextBoxPcs54Pre.Name = "TextBoxPcs54Pre"
        Me.TextBoxPcs54Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs54Pre.TabIndex = 11
        Me.TextBoxPcs54Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs54Pre.WordWrap = False
        Me.Label200.AutoSize = True
        Me.Label200.Location = New System.Drawing.Point(1, 198)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(98, 15)
        Me.Label200.TabIndex = 21
        Me.Label200.Text = "Down-Shift 3-2 ="
        Me.TextBoxPcs32Pre.Location = New System.Drawing.Point(100, 195)
        Me.TextBoxPcs32Pre.Name = "TextBoxPcs32Pre"
        Me.TextBoxPcs32Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs32Pre.TabIndex = 19
        Me.TextBoxPcs32Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs32Pre.WordWrap = False
        Me.CheckBoxSoftManDnShift.AutoSize = True
        Me.CheckBoxSoftManDnShift.Location = New System.Drawing.Point(6, 39)
        Me.CheckBoxSoftManDnShift.Name = "CheckBoxSoftManDnShift"
        Me.CheckBoxSoftManDnShift.Size = New System.Drawing.Size(239, 19)
        Me.CheckBoxSoftManDnShift.TabIndex = 6
        Me.CheckBoxSoftManDnShift.Text = "Enable Soft Shift on manual downshifts"
        Me.CheckBoxSoftManDnShift.UseVisualStyleBackColor = True
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(1, 167)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(98, 15)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "Down-Shift 2-1 ="
        Me.CheckBoxSoftDownShift.AutoSize = True
        Me.CheckBoxSoftDownShift.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxSoftDownShift.Name = "CheckBoxSoftDownShift"
        Me.CheckBoxSoftDownShift.Size = New System.Drawing.Size(221, 19)
        Me.CheckBoxSoftDownShift.TabIndex = 3
        Me.CheckBoxSoftDownShift.Text = "Enable Soft Shift on auto downshifts"
        Me.CheckBoxSoftDownShift.UseVisualStyleBackColor = True
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(11, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 15)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Max TPS ="
        Me.TextBoxPcsDownTps.Location = New System.Drawing.Point(100, 65)
        Me.TextBoxPcsDownTps.Name = "TextBoxPcsDownTps"
        Me.TextBoxPcsDownTps.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsDownTps.TabIndex = 1
        Me.TextBoxPcsDownTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsDownTps.WordWrap = False
        Me.GroupBoxPCSdownshift.Controls.Add(Me.CheckBoxSoftManDnShift2)
        Me.GroupBoxPCSdownshift.Controls.Add(Me.CheckBoxSoftDownShift2)
        Me.GroupBoxPCSdownshift.Controls.Add(Me.TextBoxPcsDownTps2)
        Me.GroupBoxPCSdownshift.Controls.Add(Me.Label112)
        Me.GroupBoxPCSdownshift.Controls.Add(Me.TextBoxPcsDownFirm)
        Me.GroupBoxPCSdownshift.Controls.Add(Me.Label111)
        Me.GroupBoxPCSdownshift.Location = New System.Drawing.Point(273, 89)
        Me.GroupBoxPCSdownshift.Name = "GroupBoxPCSdownshift"
        Me.GroupBoxPCSdownshift.Size = New System.Drawing.Size(262, 149)
        Me.GroupBoxPCSdownshift.TabIndex = 13
        Me.GroupBoxPCSdownshift.TabStop = False
        Me.GroupBoxPCSdownshift.Text = "Downshift Soft Shift Config"
        Me.CheckBoxSoftManDnShift2.AutoSize = True
        Me.CheckBoxSoftManDnShift2.Location = New System.Drawing.Point(14, 45)
        Me.CheckBoxSoftManDnShift2.Name = "CheckBoxSoftManDnShift2"
        Me.CheckBoxSoftManDnShift2.Size = New System.Drawing.Size(239, 19)
        Me.CheckBoxSoftManDnShift2.TabIndex = 10
        Me.CheckBoxSoftManDnShift2.Text = "Enable Soft Shift on manual downshifts"
        Me.CheckBoxSoftManDnShift2.UseVisualStyleBackColor = True
        Me.CheckBoxSoftDownShift2.AutoSize = True
        Me.CheckBoxSoftDownShift2.Location = New System.Drawing.Point(14, 24)
        Me.CheckBoxSoftDownShift2.Name = "CheckBoxSoftDownShift2"
        Me.CheckBoxSoftDownShift2.Size = New System.Drawing.Size(221, 19)
        Me.CheckBoxSoftDownShift2.TabIndex = 9
        Me.CheckBoxSoftDownShift2.Text = "Enable Soft Shift on auto downshifts"
        Me.CheckBoxSoftDownShift2.UseVisualStyleBackColor = True
        Me.TextBoxPcsDownTps2.Location = New System.Drawing.Point(177, 71)
        Me.TextBoxPcsDownTps2.Name = "TextBoxPcsDownTps2"
        Me.TextBoxPcsDownTps2.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsDownTps2.TabIndex = 7
        Me.TextBoxPcsDownTps2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsDownTps2.WordWrap = False
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(21, 76)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(129, 15)
        Me.Label112.TabIndex = 8
        Me.Label112.Text = "Max Throttle Position="
        Me.TextBoxPcsDownFirm.Location = New System.Drawing.Point(177, 104)
        Me.TextBoxPcsDownFirm.Name = "TextBoxPcsDownFirm"
        Me.TextBoxPcsDownFirm.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsDownFirm.TabIndex = 5
        Me.TextBoxPcsDownFirm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsDownFirm.WordWrap = False
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(21, 104)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(131, 15)
        Me.Label111.TabIndex = 6
        Me.Label111.Text = "Down-Shift Firmness= "
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcsTmpUpPost)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcsTmpUpPre)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label302)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcsTpsUpPost)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcsTpsUpPre)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label301)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label298)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label284)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPCS23Post)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPCS12Post)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Panel6)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Panel10)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Panel9)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label125)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcs23Pre)
        Me.GroupBoxPCSupshift.Controls.Add(Me.CheckBox45)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcs12Pre)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label56)
        Me.GroupBoxPCSupshift.Controls.Add(Me.CheckBox32)
        Me.GroupBoxPCSupshift.Controls.Add(Me.Label57)
        Me.GroupBoxPCSupshift.Controls.Add(Me.TextBoxPcsUpTps)
        Me.GroupBoxPCSupshift.Location = New System.Drawing.Point(6, 26)
        Me.GroupBoxPCSupshift.Name = "GroupBoxPCSupshift"
        Me.GroupBoxPCSupshift.Size = New System.Drawing.Size(260, 388)
        Me.GroupBoxPCSupshift.TabIndex = 10
        Me.GroupBoxPCSupshift.TabStop = False
        Me.GroupBoxPCSupshift.Text = "Upshift Soft Shift Config"
        Me.TextBoxPcsTmpUpPost.Location = New System.Drawing.Point(170, 136)
        Me.TextBoxPcsTmpUpPost.Name = "TextBoxPcsTmpUpPost"
        Me.TextBoxPcsTmpUpPost.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTmpUpPost.TabIndex = 30
        Me.TextBoxPcsTmpUpPost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTmpUpPost.WordWrap = False
        Me.TextBoxPcsTmpUpPre.Location = New System.Drawing.Point(100, 136)
        Me.TextBoxPcsTmpUpPre.Name = "TextBoxPcsTmpUpPre"
        Me.TextBoxPcsTmpUpPre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTmpUpPre.TabIndex = 29
        Me.TextBoxPcsTmpUpPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTmpUpPre.WordWrap = False
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(5, 140)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(84, 15)
        Me.Label302.TabIndex = 28
        Me.Label302.Text = "Temp scale = "
        Me.TextBoxPcsTpsUpPost.Location = New System.Drawing.Point(170, 107)
        Me.TextBoxPcsTpsUpPost.Name = "TextBoxPcsTpsUpPost"
        Me.TextBoxPcsTpsUpPost.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTpsUpPost.TabIndex = 27
        Me.TextBoxPcsTpsUpPost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTpsUpPost.WordWrap = False
        Me.TextBoxPcsTpsUpPre.Location = New System.Drawing.Point(100, 107)
        Me.TextBoxPcsTpsUpPre.Name = "TextBoxPcsTpsUpPre"
        Me.TextBoxPcsTpsUpPre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsTpsUpPre.TabIndex = 26
        Me.TextBoxPcsTpsUpPre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsTpsUpPre.WordWrap = False
        Me.Label301.AutoSize = True
        Me.Label301.Location = New System.Drawing.Point(7, 111)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(75, 15)
        Me.Label301.TabIndex = 25
        Me.Label301.Text = "TPS scale = "
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.Location = New System.Drawing.Point(176, 91)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(50, 13)
        Me.Label298.TabIndex = 23
        Me.Label298.Text = "Post-shift"
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.Location = New System.Drawing.Point(107, 91)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(45, 13)
        Me.Label284.TabIndex = 22
        Me.Label284.Text = "Pre-shift"
        Me.TextBoxPCS23Post.Location = New System.Drawing.Point(170, 195)
        Me.TextBoxPCS23Post.Name = "TextBoxPCS23Post"
        Me.TextBoxPCS23Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS23Post.TabIndex = 21
        Me.TextBoxPCS23Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS23Post.WordWrap = False
        Me.TextBoxPCS12Post.Location = New System.Drawing.Point(170, 165)
        Me.TextBoxPCS12Post.Name = "TextBoxPCS12Post"
        Me.TextBoxPCS12Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS12Post.TabIndex = 20
        Me.TextBoxPCS12Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS12Post.WordWrap = False
        Me.Panel6.Controls.Add(Me.TextBoxPCS34Post)
        Me.Panel6.Controls.Add(Me.Label126)
        Me.Panel6.Controls.Add(Me.TextBoxPcs34Pre)
        Me.Panel6.Location = New System.Drawing.Point(0, 218)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(237, 35)
        Me.Panel6.TabIndex = 19
        Me.TextBoxPCS34Post.Location = New System.Drawing.Point(170, 9)
        Me.TextBoxPCS34Post.Name = "TextBoxPCS34Post"
        Me.TextBoxPCS34Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS34Post.TabIndex = 15
        Me.TextBoxPCS34Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS34Post.WordWrap = False
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(6, 9)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(82, 15)
        Me.Label126.TabIndex = 14
        Me.Label126.Text = "Up-Shift 3-4 ="
        Me.TextBoxPcs34Pre.Location = New System.Drawing.Point(100, 9)
        Me.TextBoxPcs34Pre.Name = "TextBoxPcs34Pre"
        Me.TextBoxPcs34Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs34Pre.TabIndex = 10
        Me.TextBoxPcs34Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs34Pre.WordWrap = False
        Me.Panel10.Controls.Add(Me.TextBoxPCS56Post)
        Me.Panel10.Controls.Add(Me.Label128)
        Me.Panel10.Controls.Add(Me.TextBoxPcs56Pre)
        Me.Panel10.Location = New System.Drawing.Point(0, 287)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(237, 37)
        Me.Panel10.TabIndex = 18
        Me.TextBoxPCS56Post.Location = New System.Drawing.Point(170, 4)
        Me.TextBoxPCS56Post.Name = "TextBoxPCS56Post"
        Me.TextBoxPCS56Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS56Post.TabIndex = 17
        Me.TextBoxPCS56Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS56Post.WordWrap = False
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 7)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(82, 15)
        Me.Label128.TabIndex = 16
        Me.Label128.Text = "Up-Shift 5-6 ="
        Me.TextBoxPcs56Pre.Location = New System.Drawing.Point(100, 4)
        Me.TextBoxPcs56Pre.Name = "TextBoxPcs56Pre"
        Me.TextBoxPcs56Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs56Pre.TabIndex = 12
        Me.TextBoxPcs56Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs56Pre.WordWrap = False
        Me.Panel9.Controls.Add(Me.TextBoxPCS45Post)
        Me.Panel9.Controls.Add(Me.Label127)
        Me.Panel9.Controls.Add(Me.TextBoxPcs45Pre)
        Me.Panel9.Location = New System.Drawing.Point(0, 253)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(237, 30)
        Me.Panel9.TabIndex = 17
        Me.TextBoxPCS45Post.Location = New System.Drawing.Point(170, 6)
        Me.TextBoxPCS45Post.Name = "TextBoxPCS45Post"
        Me.TextBoxPCS45Post.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPCS45Post.TabIndex = 16
        Me.TextBoxPCS45Post.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPCS45Post.WordWrap = False
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 9)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(82, 15)
        Me.Label127.TabIndex = 15
        Me.Label127.Text = "Up-Shift 4-5 ="
        Me.TextBoxPcs45Pre.Location = New System.Drawing.Point(100, 6)
        Me.TextBoxPcs45Pre.Name = "TextBoxPcs45Pre"
        Me.TextBoxPcs45Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs45Pre.TabIndex = 11
        Me.TextBoxPcs45Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs45Pre.WordWrap = False
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(5, 195)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(82, 15)
        Me.Label125.TabIndex = 13
        Me.Label125.Text = "Up-Shift 2-3 ="
        Me.TextBoxPcs23Pre.Location = New System.Drawing.Point(100, 196)
        Me.TextBoxPcs23Pre.Name = "TextBoxPcs23Pre"
        Me.TextBoxPcs23Pre.Size = New System.Drawing.Size(65, 21)
        Me.TextBoxPcs23Pre.TabIndex = 9
        Me.TextBoxPcs23Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs23Pre.WordWrap = False
        Me.CheckBox45.AutoSize = True
        Me.CheckBox45.Location = New System.Drawing.Point(6, 41)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(223, 19)
        Me.CheckBox45.TabIndex = 6
        Me.CheckBox45.Text = "Enable Soft Shift on manual upshifts"
        Me.CheckBox45.UseVisualStyleBackColor = True
        Me.TextBoxPcs12Pre.Location = New System.Drawing.Point(100, 165)
        Me.TextBoxPcs12Pre.Name = "TextBoxPcs12Pre"
        Me.TextBoxPcs12Pre.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcs12Pre.TabIndex = 5
        Me.TextBoxPcs12Pre.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcs12Pre.WordWrap = False
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(5, 167)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(85, 15)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "Up-Shift 1-2 = "
        Me.CheckBox32.AutoSize = True
        Me.CheckBox32.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(205, 19)
        Me.CheckBox32.TabIndex = 3
        Me.CheckBox32.Text = "Enable Soft Shift on auto upshifts"
        Me.CheckBox32.UseVisualStyleBackColor = True
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 70)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(67, 15)
        Me.Label57.TabIndex = 2
        Me.Label57.Text = "Max TPS ="
        Me.TextBoxPcsUpTps.Location = New System.Drawing.Point(100, 65)
        Me.TextBoxPcsUpTps.Name = "TextBoxPcsUpTps"
        Me.TextBoxPcsUpTps.Size = New System.Drawing.Size(60, 21)
        Me.TextBoxPcsUpTps.TabIndex = 1
        Me.TextBoxPcsUpTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxPcsUpTps.WordWrap = False
        Me.TabPageWin.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageWin.Controls.Add(Me.GroupBox54)
        Me.TabPageWin.Location = New System.Drawing.Point(4, 34)
        Me.TabPageWin.Name = "TabPageWin"
        Me.TabPageWin.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageWin.TabIndex = 11
        Me.TabPageWin.Text = "Windowed"
        Me.GroupBox54.Controls.Add(Me.GroupBoxStall)
        Me.GroupBox54.Controls.Add(Me.GroupBoxWin2)
        Me.GroupBox54.Controls.Add(Me.GroupBoxWin1)
        Me.GroupBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox54.Location = New System.Drawing.Point(24, 15)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Size = New System.Drawing.Size(850, 420)
        Me.GroupBox54.TabIndex = 8
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "Windowed Configuration"
        Me.GroupBoxStall.Controls.Add(Me.Label205)
        Me.GroupBoxStall.Controls.Add(Me.CheckBoxstall1st)
        Me.GroupBoxStall.Controls.Add(Me.Label199)
        Me.GroupBoxStall.Controls.Add(Me.CheckBoxStallInput)
        Me.GroupBoxStall.Controls.Add(Me.CheckBoxStallBrake)
        Me.GroupBoxStall.Controls.Add(Me.CheckBoxStall2ND)
        Me.GroupBoxStall.Controls.Add(Me.Label201)
        Me.GroupBoxStall.Controls.Add(Me.StallMaxTps)
        Me.GroupBoxStall.Controls.Add(Me.StallMinTps)
        Me.GroupBoxStall.Controls.Add(Me.StallMaxMph)
        Me.GroupBoxStall.Controls.Add(Me.Label202)
        Me.GroupBoxStall.Controls.Add(Me.Label203)
        Me.GroupBoxStall.Controls.Add(Me.StallMaxRpm)
        Me.GroupBoxStall.Controls.Add(Me.StallMinMph)
        Me.GroupBoxStall.Controls.Add(Me.Label204)
        Me.GroupBoxStall.Controls.Add(Me.CheckBoxStallEnable)
        Me.GroupBoxStall.Controls.Add(Me.Label210)
        Me.GroupBoxStall.Controls.Add(Me.StallMinRpm)
        Me.GroupBoxStall.Controls.Add(Me.StallupLEDon)
        Me.GroupBoxStall.Controls.Add(Me.StallupLED)
        Me.GroupBoxStall.Location = New System.Drawing.Point(570, 15)
        Me.GroupBoxStall.Name = "GroupBoxStall"
        Me.GroupBoxStall.Size = New System.Drawing.Size(270, 397)
        Me.GroupBoxStall.TabIndex = 8
        Me.GroupBoxStall.TabStop = False
        Me.GroupBoxStall.Text = "Stall Up Mode Configuration"
        Me.Label205.AutoSize = True
        Me.Label205.Location = New System.Drawing.Point(26, 293)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(60, 15)
        Me.Label205.TabIndex = 76
        Me.Label205.Text = "First Gear"
        Me.CheckBoxstall1st.AutoSize = True
        Me.CheckBoxstall1st.Checked = True
        Me.CheckBoxstall1st.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxstall1st.Location = New System.Drawing.Point(6, 293)
        Me.CheckBoxstall1st.Name = "CheckBoxstall1st"
        Me.CheckBoxstall1st.Size = New System.Drawing.Size(15, 14)
        Me.CheckBoxstall1st.TabIndex = 75
        Me.CheckBoxstall1st.UseVisualStyleBackColor = True
        Me.Label199.AutoSize = True
        Me.Label199.Location = New System.Drawing.Point(50, 344)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(119, 15)
        Me.Label199.TabIndex = 74
        Me.Label199.Text = "Stall Up Mode Active"
        Me.CheckBoxStallInput.AutoSize = True
        Me.CheckBoxStallInput.Location = New System.Drawing.Point(6, 243)
        Me.CheckBoxStallInput.Name = "CheckBoxStallInput"
        Me.CheckBoxStallInput.Size = New System.Drawing.Size(206, 19)
        Me.CheckBoxStallInput.TabIndex = 47
        Me.CheckBoxStallInput.Text = "While Stall Up Input Switch active"
        Me.CheckBoxStallInput.UseVisualStyleBackColor = True
        Me.CheckBoxStallBrake.AutoSize = True
        Me.CheckBoxStallBrake.Location = New System.Drawing.Point(6, 218)
        Me.CheckBoxStallBrake.Name = "CheckBoxStallBrake"
        Me.CheckBoxStallBrake.Size = New System.Drawing.Size(165, 19)
        Me.CheckBoxStallBrake.TabIndex = 46
        Me.CheckBoxStallBrake.Text = "While Brake Switch active"
        Me.CheckBoxStallBrake.UseVisualStyleBackColor = True
        Me.CheckBoxStall2ND.AutoSize = True
        Me.CheckBoxStall2ND.Location = New System.Drawing.Point(6, 268)
        Me.CheckBoxStall2ND.Name = "CheckBoxStall2ND"
        Me.CheckBoxStall2ND.Size = New System.Drawing.Size(251, 19)
        Me.CheckBoxStall2ND.TabIndex = 45
        Me.CheckBoxStall2ND.Text = "Hold 2nd gear while Stall Up Mode active"
        Me.CheckBoxStall2ND.UseVisualStyleBackColor = True
        Me.Label201.AutoSize = True
        Me.Label201.Location = New System.Drawing.Point(6, 91)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(117, 15)
        Me.Label201.TabIndex = 14
        Me.Label201.Text = "Vehicle Speed MPH"
        Me.StallMaxTps.Location = New System.Drawing.Point(204, 115)
        Me.StallMaxTps.Name = "StallMaxTps"
        Me.StallMaxTps.Size = New System.Drawing.Size(60, 21)
        Me.StallMaxTps.TabIndex = 11
        Me.StallMaxTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StallMaxTps.WordWrap = False
        Me.StallMinTps.Location = New System.Drawing.Point(125, 115)
        Me.StallMinTps.Name = "StallMinTps"
        Me.StallMinTps.Size = New System.Drawing.Size(60, 21)
        Me.StallMinTps.TabIndex = 10
        Me.StallMinTps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StallMinTps.WordWrap = False
        Me.StallMaxMph.Location = New System.Drawing.Point(204, 88)
        Me.StallMaxMph.Name = "StallMaxMph"
        Me.StallMaxMph.Size = New System.Drawing.Size(60, 21)
        Me.StallMaxMph.TabIndex = 9
        Me.StallMaxMph.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StallMaxMph.WordWrap = False
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label202.Location = New System.Drawing.Point(192, 43)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(81, 13)
        Me.Label202.TabIndex = 8
        Me.Label202.Text = "Maximum Value"
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label203.Location = New System.Drawing.Point(115, 43)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(78, 13)
        Me.Label203.TabIndex = 7
        Me.Label203.Text = "Minimum Value"
        Me.StallMaxRpm.Location = New System.Drawing.Point(204, 59)
        Me.StallMaxRpm.Name = "StallMaxRpm"
        Me.StallMaxRpm.Size = New System.Drawing.Size(60, 21)
        Me.StallMaxRpm.TabIndex = 6
        Me.StallMaxRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StallMaxRpm.WordWrap = False
        Me.StallMinMph.Location = New System.Drawing.Point(125, 88)
        Me.StallMinMph.Name = "StallMinMph"
        Me.StallMinMph.Size = New System.Drawing.Size(60, 21)
        Me.StallMinMph.TabIndex = 5
        Me.StallMinMph.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StallMinMph.WordWrap = False
        Me.Label204.AutoSize = True
        Me.Label204.Location = New System.Drawing.Point(6, 119)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(109, 15)
        Me.Label204.TabIndex = 4
        Me.Label204.Text = "Throttle Position %"
        Me.CheckBoxStallEnable.AutoSize = True
        Me.CheckBoxStallEnable.Location = New System.Drawing.Point(6, 19)
        Me.CheckBoxStallEnable.Name = "CheckBoxStallEnable"
        Me.CheckBoxStallEnable.Size = New System.Drawing.Size(146, 19)
        Me.CheckBoxStallEnable.TabIndex = 3
        Me.CheckBoxStallEnable.Text = "Enable Stall Up Mode"
        Me.CheckBoxStallEnable.UseVisualStyleBackColor = True
        Me.Label210.AutoSize = True
        Me.Label210.Location = New System.Drawing.Point(6, 63)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(116, 15)
        Me.Label210.TabIndex = 2
        Me.Label210.Text = "Engine Speed RPM"
        Me.StallMinRpm.Location = New System.Drawing.Point(125, 61)
        Me.StallMinRpm.Name = "StallMinRpm"
        Me.StallMinRpm.Size = New System.Drawing.Size(60, 21)
        Me.StallMinRpm.TabIndex = 1
        Me.StallMinRpm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.StallMinRpm.WordWrap = False
        Me.StallupLEDon.Image = CType(resources.GetObject("StallupLEDon.Image"), System.Drawing.Image)
        Me.StallupLEDon.Location = New System.Drawing.Point(12, 336)
        Me.StallupLEDon.Name = "StallupLEDon"
        Me.StallupLEDon.Size = New System.Drawing.Size(31, 29)
        Me.StallupLEDon.TabIndex = 73
        Me.StallupLEDon.TabStop = False
        Me.StallupLED.Image = CType(resources.GetObject("StallupLED.Image"), System.Drawing.Image)
        Me.StallupLED.Location = New System.Drawing.Point(12, 336)
        Me.StallupLED.Name = "StallupLED"
        Me.StallupLED.Size = New System.Drawing.Size(31, 29)
        Me.StallupLED.TabIndex = 72
        Me.StallupLED.TabStop = False
        Me.GroupBoxWin2.Controls.Add(Me.Label211)
        Me.GroupBoxWin2.Controls.Add(Me.Label64)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MaxBrake)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MinBrake)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2sixth)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2fifth)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2Fourth)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2third)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2second)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2first)
        Me.GroupBoxWin2.Controls.Add(Me.Label98)
        Me.GroupBoxWin2.Controls.Add(Me.Label99)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MaxAI2)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MinAI2)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MaxTPS)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MinTPS)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MaxMPH)
        Me.GroupBoxWin2.Controls.Add(Me.Label119)
        Me.GroupBoxWin2.Controls.Add(Me.Label120)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MaxRPM)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MinMPH)
        Me.GroupBoxWin2.Controls.Add(Me.Label121)
        Me.GroupBoxWin2.Controls.Add(Me.Label122)
        Me.GroupBoxWin2.Controls.Add(Me.Win2MinRPM)
        Me.GroupBoxWin2.Controls.Add(Me.CheckBoxWin2Enable)
        Me.GroupBoxWin2.Controls.Add(Me.Window2LEDon)
        Me.GroupBoxWin2.Controls.Add(Me.Window2LED)
        Me.GroupBoxWin2.Location = New System.Drawing.Point(290, 15)
        Me.GroupBoxWin2.Name = "GroupBoxWin2"
        Me.GroupBoxWin2.Size = New System.Drawing.Size(270, 397)
        Me.GroupBoxWin2.TabIndex = 7
        Me.GroupBoxWin2.TabStop = False
        Me.GroupBoxWin2.Text = "Windowed #2 Output Configuration"
        Me.Label211.AutoSize = True
        Me.Label211.Location = New System.Drawing.Point(50, 344)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(116, 15)
        Me.Label211.TabIndex = 77
        Me.Label211.Text = "Windowed #2 Active"
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(5, 171)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(112, 15)
        Me.Label64.TabIndex = 43
        Me.Label64.Text = "Brake Switch Value"
        Me.Win2MaxBrake.Location = New System.Drawing.Point(202, 167)
        Me.Win2MaxBrake.Name = "Win2MaxBrake"
        Me.Win2MaxBrake.Size = New System.Drawing.Size(60, 21)
        Me.Win2MaxBrake.TabIndex = 42
        Me.Win2MaxBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MaxBrake.WordWrap = False
        Me.Win2MinBrake.Location = New System.Drawing.Point(125, 167)
        Me.Win2MinBrake.Name = "Win2MinBrake"
        Me.Win2MinBrake.Size = New System.Drawing.Size(60, 21)
        Me.Win2MinBrake.TabIndex = 41
        Me.Win2MinBrake.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MinBrake.WordWrap = False
        Me.CheckBoxWin2sixth.AutoSize = True
        Me.CheckBoxWin2sixth.Location = New System.Drawing.Point(148, 293)
        Me.CheckBoxWin2sixth.Name = "CheckBoxWin2sixth"
        Me.CheckBoxWin2sixth.Size = New System.Drawing.Size(83, 19)
        Me.CheckBoxWin2sixth.TabIndex = 40
        Me.CheckBoxWin2sixth.Text = "Sixth Gear"
        Me.CheckBoxWin2sixth.UseVisualStyleBackColor = True
        Me.CheckBoxWin2fifth.AutoSize = True
        Me.CheckBoxWin2fifth.Location = New System.Drawing.Point(148, 268)
        Me.CheckBoxWin2fifth.Name = "CheckBoxWin2fifth"
        Me.CheckBoxWin2fifth.Size = New System.Drawing.Size(79, 19)
        Me.CheckBoxWin2fifth.TabIndex = 39
        Me.CheckBoxWin2fifth.Text = "Fifth Gear"
        Me.CheckBoxWin2fifth.UseVisualStyleBackColor = True
        Me.CheckBoxWin2Fourth.AutoSize = True
        Me.CheckBoxWin2Fourth.Location = New System.Drawing.Point(9, 293)
        Me.CheckBoxWin2Fourth.Name = "CheckBoxWin2Fourth"
        Me.CheckBoxWin2Fourth.Size = New System.Drawing.Size(91, 19)
        Me.CheckBoxWin2Fourth.TabIndex = 38
        Me.CheckBoxWin2Fourth.Text = "Fourth Gear"
        Me.CheckBoxWin2Fourth.UseVisualStyleBackColor = True
        Me.CheckBoxWin2third.AutoSize = True
        Me.CheckBoxWin2third.Location = New System.Drawing.Point(9, 268)
        Me.CheckBoxWin2third.Name = "CheckBoxWin2third"
        Me.CheckBoxWin2third.Size = New System.Drawing.Size(84, 19)
        Me.CheckBoxWin2third.TabIndex = 37
        Me.CheckBoxWin2third.Text = "Third Gear"
        Me.CheckBoxWin2third.UseVisualStyleBackColor = True
        Me.CheckBoxWin2second.AutoSize = True
        Me.CheckBoxWin2second.Location = New System.Drawing.Point(9, 243)
        Me.CheckBoxWin2second.Name = "CheckBoxWin2second"
        Me.CheckBoxWin2second.Size = New System.Drawing.Size(98, 19)
        Me.CheckBoxWin2second.TabIndex = 36
        Me.CheckBoxWin2second.Text = "Second Gear"
        Me.CheckBoxWin2second.UseVisualStyleBackColor = True
        Me.CheckBoxWin2first.AutoSize = True
        Me.CheckBoxWin2first.Location = New System.Drawing.Point(9, 218)
        Me.CheckBoxWin2first.Name = "CheckBoxWin2first"
        Me.CheckBoxWin2first.Size = New System.Drawing.Size(79, 19)
        Me.CheckBoxWin2first.TabIndex = 35
        Me.CheckBoxWin2first.Text = "First Gear"
        Me.CheckBoxWin2first.UseVisualStyleBackColor = True
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(5, 143)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(88, 15)
        Me.Label98.TabIndex = 30
        Me.Label98.Text = "AI2 RAW Value"
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(5, 89)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(117, 15)
        Me.Label99.TabIndex = 29
        Me.Label99.Text = "Vehicle Speed MPH"
        Me.Win2MaxAI2.Location = New System.Drawing.Point(202, 140)
        Me.Win2MaxAI2.Name = "Win2MaxAI2"
        Me.Win2MaxAI2.Size = New System.Drawing.Size(60, 21)
        Me.Win2MaxAI2.TabIndex = 28
        Me.Win2MaxAI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MaxAI2.WordWrap = False
        Me.Win2MinAI2.Location = New System.Drawing.Point(125, 140)
        Me.Win2MinAI2.Name = "Win2MinAI2"
        Me.Win2MinAI2.Size = New System.Drawing.Size(60, 21)
        Me.Win2MinAI2.TabIndex = 27
        Me.Win2MinAI2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MinAI2.WordWrap = False
        Me.Win2MaxTPS.Location = New System.Drawing.Point(202, 113)
        Me.Win2MaxTPS.Name = "Win2MaxTPS"
        Me.Win2MaxTPS.Size = New System.Drawing.Size(60, 21)
        Me.Win2MaxTPS.TabIndex = 26
        Me.Win2MaxTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MaxTPS.WordWrap = False
        Me.Win2MinTPS.Location = New System.Drawing.Point(125, 113)
        Me.Win2MinTPS.Name = "Win2MinTPS"
        Me.Win2MinTPS.Size = New System.Drawing.Size(60, 21)
        Me.Win2MinTPS.TabIndex = 25
        Me.Win2MinTPS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Win2MinTPS.WordWrap = False
        Me.Win2MaxMPH.Location = New System.Drawing.Point(202, 86)
        Me.Win2MaxMPH.Name = "Win2MaxMPH"
        Me.Win2MaxMPH.Size = New System.Drawing.Size(60, 21)
        Me.Win2MaxMPH.TabIndex = 24
    End Sub
End Class
