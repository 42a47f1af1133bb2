Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        '
        'TBShiftMapSD16
        '
        Me.TBShiftMapSD16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD16.Location = New System.Drawing.Point(187, 446)
        Me.TBShiftMapSD16.MaxLength = 3
        Me.TBShiftMapSD16.Name = "TBShiftMapSD16"
        Me.TBShiftMapSD16.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD16.TabIndex = 247
        Me.TBShiftMapSD16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Black
        Me.Label163.Location = New System.Drawing.Point(122, 447)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(64, 22)
        Me.Label163.TabIndex = 226
        Me.Label163.Text = "6 -> 5 ="
        '
        'TBShiftMapSD11
        '
        Me.TBShiftMapSD11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD11.Location = New System.Drawing.Point(337, 400)
        Me.TBShiftMapSD11.MaxLength = 3
        Me.TBShiftMapSD11.Name = "TBShiftMapSD11"
        Me.TBShiftMapSD11.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD11.TabIndex = 242
        Me.TBShiftMapSD11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD13
        '
        Me.TBShiftMapSD13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD13.Location = New System.Drawing.Point(237, 423)
        Me.TBShiftMapSD13.MaxLength = 3
        Me.TBShiftMapSD13.Name = "TBShiftMapSD13"
        Me.TBShiftMapSD13.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD13.TabIndex = 244
        Me.TBShiftMapSD13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD12
        '
        Me.TBShiftMapSD12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD12.Location = New System.Drawing.Point(187, 423)
        Me.TBShiftMapSD12.MaxLength = 3
        Me.TBShiftMapSD12.Name = "TBShiftMapSD12"
        Me.TBShiftMapSD12.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD12.TabIndex = 243
        Me.TBShiftMapSD12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label169.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Black
        Me.Label169.Location = New System.Drawing.Point(122, 424)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(64, 22)
        Me.Label169.TabIndex = 224
        Me.Label169.Text = "5 -> 4 ="
        '
        'TBShiftMapSD8
        '
        Me.TBShiftMapSD8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD8.Location = New System.Drawing.Point(187, 400)
        Me.TBShiftMapSD8.MaxLength = 3
        Me.TBShiftMapSD8.Name = "TBShiftMapSD8"
        Me.TBShiftMapSD8.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD8.TabIndex = 239
        Me.TBShiftMapSD8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD10
        '
        Me.TBShiftMapSD10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD10.Location = New System.Drawing.Point(287, 400)
        Me.TBShiftMapSD10.MaxLength = 3
        Me.TBShiftMapSD10.Name = "TBShiftMapSD10"
        Me.TBShiftMapSD10.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD10.TabIndex = 241
        Me.TBShiftMapSD10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label170.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Black
        Me.Label170.Location = New System.Drawing.Point(122, 401)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(64, 22)
        Me.Label170.TabIndex = 221
        Me.Label170.Text = "4 -> 3 ="
        '
        'TBShiftMapSD9
        '
        Me.TBShiftMapSD9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD9.Location = New System.Drawing.Point(237, 400)
        Me.TBShiftMapSD9.MaxLength = 3
        Me.TBShiftMapSD9.Name = "TBShiftMapSD9"
        Me.TBShiftMapSD9.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD9.TabIndex = 240
        Me.TBShiftMapSD9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label171.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.Location = New System.Drawing.Point(699, 331)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(50, 22)
        Me.Label171.TabIndex = 230
        Me.Label171.Text = "65%"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapS6
        '
        Me.TBShiftMapS6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS6.Location = New System.Drawing.Point(699, 377)
        Me.TBShiftMapS6.MaxLength = 3
        Me.TBShiftMapS6.Name = "TBShiftMapS6"
        Me.TBShiftMapS6.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS6.TabIndex = 257
        Me.TBShiftMapS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS2
        '
        Me.TBShiftMapS2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS2.Location = New System.Drawing.Point(699, 354)
        Me.TBShiftMapS2.MaxLength = 3
        Me.TBShiftMapS2.Name = "TBShiftMapS2"
        Me.TBShiftMapS2.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS2.TabIndex = 253
        Me.TBShiftMapS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label172.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label172.Location = New System.Drawing.Point(649, 331)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(50, 22)
        Me.Label172.TabIndex = 229
        Me.Label172.Text = "35%"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapS5
        '
        Me.TBShiftMapS5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS5.Location = New System.Drawing.Point(649, 377)
        Me.TBShiftMapS5.MaxLength = 3
        Me.TBShiftMapS5.Name = "TBShiftMapS5"
        Me.TBShiftMapS5.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS5.TabIndex = 256
        Me.TBShiftMapS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS1
        '
        Me.TBShiftMapS1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS1.Location = New System.Drawing.Point(649, 354)
        Me.TBShiftMapS1.MaxLength = 3
        Me.TBShiftMapS1.Name = "TBShiftMapS1"
        Me.TBShiftMapS1.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS1.TabIndex = 252
        Me.TBShiftMapS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD6
        '
        Me.TBShiftMapSD6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD6.Location = New System.Drawing.Point(287, 377)
        Me.TBShiftMapSD6.MaxLength = 3
        Me.TBShiftMapSD6.Name = "TBShiftMapSD6"
        Me.TBShiftMapSD6.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD6.TabIndex = 237
        Me.TBShiftMapSD6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label173.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label173.Location = New System.Drawing.Point(287, 331)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(50, 22)
        Me.Label173.TabIndex = 228
        Me.Label173.Text = "65%"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapSD2
        '
        Me.TBShiftMapSD2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD2.Location = New System.Drawing.Point(287, 354)
        Me.TBShiftMapSD2.MaxLength = 3
        Me.TBShiftMapSD2.Name = "TBShiftMapSD2"
        Me.TBShiftMapSD2.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD2.TabIndex = 233
        Me.TBShiftMapSD2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label174.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(237, 331)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(50, 22)
        Me.Label174.TabIndex = 227
        Me.Label174.Text = "35%"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapSD5
        '
        Me.TBShiftMapSD5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD5.Location = New System.Drawing.Point(237, 377)
        Me.TBShiftMapSD5.MaxLength = 3
        Me.TBShiftMapSD5.Name = "TBShiftMapSD5"
        Me.TBShiftMapSD5.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD5.TabIndex = 236
        Me.TBShiftMapSD5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD1
        '
        Me.TBShiftMapSD1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD1.Location = New System.Drawing.Point(237, 354)
        Me.TBShiftMapSD1.MaxLength = 3
        Me.TBShiftMapSD1.Name = "TBShiftMapSD1"
        Me.TBShiftMapSD1.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD1.TabIndex = 232
        Me.TBShiftMapSD1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD7
        '
        Me.TBShiftMapSD7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD7.Location = New System.Drawing.Point(337, 377)
        Me.TBShiftMapSD7.MaxLength = 3
        Me.TBShiftMapSD7.Name = "TBShiftMapSD7"
        Me.TBShiftMapSD7.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD7.TabIndex = 238
        Me.TBShiftMapSD7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD3
        '
        Me.TBShiftMapSD3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD3.Location = New System.Drawing.Point(337, 354)
        Me.TBShiftMapSD3.MaxLength = 3
        Me.TBShiftMapSD3.Name = "TBShiftMapSD3"
        Me.TBShiftMapSD3.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD3.TabIndex = 234
        Me.TBShiftMapSD3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label176.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(337, 331)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(50, 22)
        Me.Label176.TabIndex = 222
        Me.Label176.Text = "95%"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapSD4
        '
        Me.TBShiftMapSD4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD4.Location = New System.Drawing.Point(187, 377)
        Me.TBShiftMapSD4.MaxLength = 3
        Me.TBShiftMapSD4.Name = "TBShiftMapSD4"
        Me.TBShiftMapSD4.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD4.TabIndex = 235
        Me.TBShiftMapSD4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD0
        '
        Me.TBShiftMapSD0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD0.Location = New System.Drawing.Point(187, 354)
        Me.TBShiftMapSD0.MaxLength = 3
        Me.TBShiftMapSD0.Name = "TBShiftMapSD0"
        Me.TBShiftMapSD0.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD0.TabIndex = 231
        Me.TBShiftMapSD0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label177.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Black
        Me.Label177.Location = New System.Drawing.Point(122, 378)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(64, 22)
        Me.Label177.TabIndex = 220
        Me.Label177.Text = "3 -> 2 ="
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label178.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Location = New System.Drawing.Point(122, 355)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(64, 22)
        Me.Label178.TabIndex = 219
        Me.Label178.Text = "2 -> 1 ="
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label179.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(187, 331)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(50, 22)
        Me.Label179.TabIndex = 218
        Me.Label179.Text = "5%"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label180.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.Location = New System.Drawing.Point(749, 331)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(50, 22)
        Me.Label180.TabIndex = 217
        Me.Label180.Text = "95%"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label181.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.Location = New System.Drawing.Point(599, 331)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(50, 22)
        Me.Label181.TabIndex = 216
        Me.Label181.Text = "5%"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapS7
        '
        Me.TBShiftMapS7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS7.Location = New System.Drawing.Point(749, 377)
        Me.TBShiftMapS7.MaxLength = 3
        Me.TBShiftMapS7.Name = "TBShiftMapS7"
        Me.TBShiftMapS7.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS7.TabIndex = 258
        Me.TBShiftMapS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS3
        '
        Me.TBShiftMapS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS3.Location = New System.Drawing.Point(749, 354)
        Me.TBShiftMapS3.MaxLength = 3
        Me.TBShiftMapS3.Name = "TBShiftMapS3"
        Me.TBShiftMapS3.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS3.TabIndex = 254
        Me.TBShiftMapS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS4
        '
        Me.TBShiftMapS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS4.Location = New System.Drawing.Point(599, 377)
        Me.TBShiftMapS4.MaxLength = 3
        Me.TBShiftMapS4.Name = "TBShiftMapS4"
        Me.TBShiftMapS4.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS4.TabIndex = 255
        Me.TBShiftMapS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS0
        '
        Me.TBShiftMapS0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS0.Location = New System.Drawing.Point(599, 354)
        Me.TBShiftMapS0.MaxLength = 3
        Me.TBShiftMapS0.Name = "TBShiftMapS0"
        Me.TBShiftMapS0.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS0.TabIndex = 251
        Me.TBShiftMapS0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label183.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Black
        Me.Label183.Location = New System.Drawing.Point(534, 378)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(64, 22)
        Me.Label183.TabIndex = 214
        Me.Label183.Text = "2 -> 3 ="
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label184.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Black
        Me.Label184.Location = New System.Drawing.Point(534, 355)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(64, 22)
        Me.Label184.TabIndex = 213
        Me.Label184.Text = "1 -> 2 ="
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label442
        '
        Me.Label442.AutoSize = True
        Me.Label442.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label442.Location = New System.Drawing.Point(360, 301)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(237, 17)
        Me.Label442.TabIndex = 203
        Me.Label442.Text = "V  e  h  i  c  l  e      S  p  e  e  d"
        '
        'Label441
        '
        Me.Label441.AutoSize = True
        Me.Label441.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label441.Location = New System.Drawing.Point(16, 8)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(22, 289)
        Me.Label441.TabIndex = 202
        Me.Label441.Text = "T" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "h" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "r" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "l" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
            "e " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "P" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "s" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "t" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "i" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "o" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "n"
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label164)
        Me.GroupBox19.Controls.Add(Me.Label175)
        Me.GroupBox19.Controls.Add(Me.ledtcu2)
        Me.GroupBox19.Controls.Add(Me.PictureBox15)
        Me.GroupBox19.Controls.Add(Me.CheckBox48)
        Me.GroupBox19.Controls.Add(Me.MapSportLED)
        Me.GroupBox19.Controls.Add(Me.led226)
        Me.GroupBox19.Controls.Add(Me.CheckBoxPointer2)
        Me.GroupBox19.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox19.Location = New System.Drawing.Point(3, 551)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox19.Size = New System.Drawing.Size(1230, 69)
        Me.GroupBox19.TabIndex = 163
        Me.GroupBox19.TabStop = False
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Location = New System.Drawing.Point(14, 12)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(65, 15)
        Me.Label164.TabIndex = 156
        Me.Label164.Text = "TCU Active"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(85, 12)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(71, 15)
        Me.Label175.TabIndex = 99
        Me.Label175.Text = "Sport Mode"
        '
        'ledtcu2
        '
        Me.ledtcu2.Image = CType(resources.GetObject("ledtcu2.Image"), System.Drawing.Image)
        Me.ledtcu2.Location = New System.Drawing.Point(35, 33)
        Me.ledtcu2.Name = "ledtcu2"
        Me.ledtcu2.Size = New System.Drawing.Size(31, 29)
        Me.ledtcu2.TabIndex = 155
        Me.ledtcu2.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(35, 33)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox15.TabIndex = 154
        Me.PictureBox15.TabStop = False
        '
        'CheckBox48
        '
        Me.CheckBox48.AutoSize = True
        Me.CheckBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox48.Location = New System.Drawing.Point(173, 17)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(130, 19)
        Me.CheckBox48.TabIndex = 152
        Me.CheckBox48.Text = "Enable TCU Shifter"
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'MapSportLED
        '
        Me.MapSportLED.Image = CType(resources.GetObject("MapSportLED.Image"), System.Drawing.Image)
        Me.MapSportLED.Location = New System.Drawing.Point(110, 33)
        Me.MapSportLED.Name = "MapSportLED"
        Me.MapSportLED.Size = New System.Drawing.Size(31, 29)
        Me.MapSportLED.TabIndex = 98
        Me.MapSportLED.TabStop = False
        '
        'led226
        '
        Me.led226.Image = CType(resources.GetObject("led226.Image"), System.Drawing.Image)
        Me.led226.Location = New System.Drawing.Point(110, 33)
        Me.led226.Name = "led226"
        Me.led226.Size = New System.Drawing.Size(31, 29)
        Me.led226.TabIndex = 97
        Me.led226.TabStop = False
        '
        'CheckBoxPointer2
        '
        Me.CheckBoxPointer2.AutoSize = True
        Me.CheckBoxPointer2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPointer2.Location = New System.Drawing.Point(173, 40)
        Me.CheckBoxPointer2.Name = "CheckBoxPointer2"
        Me.CheckBoxPointer2.Size = New System.Drawing.Size(125, 19)
        Me.CheckBoxPointer2.TabIndex = 143
        Me.CheckBoxPointer2.Text = "Real Time Pointer"
        Me.CheckBoxPointer2.UseVisualStyleBackColor = True
        '
        'TextBoxAdaptive4
        '
        Me.TextBoxAdaptive4.BackColor = System.Drawing.Color.Black
        Me.TextBoxAdaptive4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAdaptive4.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxAdaptive4.Location = New System.Drawing.Point(870, 255)
        Me.TextBoxAdaptive4.Name = "TextBoxAdaptive4"
        Me.TextBoxAdaptive4.ReadOnly = True
        Me.TextBoxAdaptive4.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxAdaptive4.TabIndex = 159
        Me.TextBoxAdaptive4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxAdaptive4.WordWrap = False
        '
        'TextBoxTPS4
        '
        Me.TextBoxTPS4.BackColor = System.Drawing.Color.Black
        Me.TextBoxTPS4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTPS4.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxTPS4.Location = New System.Drawing.Point(870, 200)
        Me.TextBoxTPS4.Name = "TextBoxTPS4"
        Me.TextBoxTPS4.ReadOnly = True
        Me.TextBoxTPS4.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxTPS4.TabIndex = 150
        Me.TextBoxTPS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxTPS4.WordWrap = False
        '
        'TextBoxRPM4
        '
        Me.TextBoxRPM4.BackColor = System.Drawing.Color.Black
        Me.TextBoxRPM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRPM4.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxRPM4.Location = New System.Drawing.Point(870, 147)
        Me.TextBoxRPM4.Name = "TextBoxRPM4"
        Me.TextBoxRPM4.ReadOnly = True
        Me.TextBoxRPM4.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxRPM4.TabIndex = 146
        Me.TextBoxRPM4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxRPM4.WordWrap = False
        '
        'TextBoxMPH4
        '
        Me.TextBoxMPH4.BackColor = System.Drawing.Color.Black
        Me.TextBoxMPH4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMPH4.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxMPH4.Location = New System.Drawing.Point(870, 91)
        Me.TextBoxMPH4.Name = "TextBoxMPH4"
        Me.TextBoxMPH4.ReadOnly = True
        Me.TextBoxMPH4.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxMPH4.TabIndex = 145
        Me.TextBoxMPH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxMPH4.WordWrap = False
        '
        'TextBoxgear4
        '
        Me.TextBoxgear4.BackColor = System.Drawing.Color.Black
        Me.TextBoxgear4.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxgear4.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxgear4.Location = New System.Drawing.Point(870, 35)
        Me.TextBoxgear4.Name = "TextBoxgear4"
        Me.TextBoxgear4.ReadOnly = True
        Me.TextBoxgear4.Size = New System.Drawing.Size(80, 38)
        Me.TextBoxgear4.TabIndex = 144
        Me.TextBoxgear4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxgear4.WordWrap = False
        '
        'Panel4S
        '
        Me.Panel4S.BackColor = System.Drawing.Color.Lime
        Me.Panel4S.ForeColor = System.Drawing.Color.Transparent
        Me.Panel4S.Location = New System.Drawing.Point(584, 160)
        Me.Panel4S.Name = "Panel4S"
        Me.Panel4S.Size = New System.Drawing.Size(5, 5)
        Me.Panel4S.TabIndex = 126
        '
        'ShiftMap2S
        '
        Me.ShiftMap2S.BackColor = System.Drawing.Color.DimGray
        Me.ShiftMap2S.Location = New System.Drawing.Point(37, 6)
        Me.ShiftMap2S.Name = "ShiftMap2S"
        Me.ShiftMap2S.Size = New System.Drawing.Size(830, 295)
        Me.ShiftMap2S.TabIndex = 101
        Me.ShiftMap2S.TabStop = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label168.Location = New System.Drawing.Point(883, 18)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(56, 20)
        Me.Label168.TabIndex = 147
        Me.Label168.Text = "GEAR"
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label167.Location = New System.Drawing.Point(888, 75)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(44, 20)
        Me.Label167.TabIndex = 148
        Me.Label167.Text = "MPH"
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.Location = New System.Drawing.Point(888, 131)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(44, 20)
        Me.Label166.TabIndex = 149
        Me.Label166.Text = "RPM"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.Location = New System.Drawing.Point(889, 184)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(39, 20)
        Me.Label165.TabIndex = 151
        Me.Label165.Text = "TPS"
        '
        'LabelAdaptive4
        '
        Me.LabelAdaptive4.AutoSize = True
        Me.LabelAdaptive4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdaptive4.Location = New System.Drawing.Point(871, 239)
        Me.LabelAdaptive4.Name = "LabelAdaptive4"
        Me.LabelAdaptive4.Size = New System.Drawing.Size(89, 20)
        Me.LabelAdaptive4.TabIndex = 160
        Me.LabelAdaptive4.Text = "ADAPTIVE"
        '
        'TabPageMISC
        '
        Me.TabPageMISC.Controls.Add(Me.CheckBoxData)
        Me.TabPageMISC.Controls.Add(Me.LabelAN0)
        Me.TabPageMISC.Controls.Add(Me.LabelAN3)
        Me.TabPageMISC.Controls.Add(Me.LabelAN2)
        Me.TabPageMISC.Controls.Add(Me.LabelAN1)
        Me.TabPageMISC.Controls.Add(Me.LabelZ)
        Me.TabPageMISC.Controls.Add(Me.LabelY)
        Me.TabPageMISC.Controls.Add(Me.LabelX)
        Me.TabPageMISC.Controls.Add(Me.Label323)
        Me.TabPageMISC.Controls.Add(Me.Label322)
        Me.TabPageMISC.Controls.Add(Me.Button10)
        Me.TabPageMISC.Controls.Add(Me.TB5)
        Me.TabPageMISC.Controls.Add(Me.TB4)
        Me.TabPageMISC.Controls.Add(Me.TB3)
        Me.TabPageMISC.Controls.Add(Me.TB2)
        Me.TabPageMISC.Controls.Add(Me.TB1)
        Me.TabPageMISC.Controls.Add(Me.Label351)
        Me.TabPageMISC.Controls.Add(Me.Label352)
        Me.TabPageMISC.Controls.Add(Me.Label297)
        Me.TabPageMISC.Controls.Add(Me.Label296)
        Me.TabPageMISC.Controls.Add(Me.Label295)
        Me.TabPageMISC.Controls.Add(Me.Label294)
        Me.TabPageMISC.Controls.Add(Me.Label293)
        Me.TabPageMISC.Controls.Add(Me.Label292)
        Me.TabPageMISC.Controls.Add(Me.Label291)
        Me.TabPageMISC.Controls.Add(Me.Label290)
        Me.TabPageMISC.Controls.Add(Me.Label288)
        Me.TabPageMISC.Controls.Add(Me.Label287)
        Me.TabPageMISC.Controls.Add(Me.Label286)
        Me.TabPageMISC.Controls.Add(Me.Label281)
        Me.TabPageMISC.Controls.Add(Me.Label277)
        Me.TabPageMISC.Controls.Add(Me.Label243)
        Me.TabPageMISC.Controls.Add(Me.Label242)
        Me.TabPageMISC.Controls.Add(Me.Label241)
        Me.TabPageMISC.Controls.Add(Me.Label238)
        Me.TabPageMISC.Controls.Add(Me.Label228)
        Me.TabPageMISC.Controls.Add(Me.Button8)
        Me.TabPageMISC.Controls.Add(Me.Label227)
        Me.TabPageMISC.Controls.Add(Me.Label195)
        Me.TabPageMISC.Controls.Add(Me.GroupBox9)
        Me.TabPageMISC.Controls.Add(Me.GroupBox7)
        Me.TabPageMISC.Controls.Add(Me.CheckBoxResumeAuto)
        Me.TabPageMISC.Controls.Add(Me.GroupBox3)
        Me.TabPageMISC.Controls.Add(Me.GroupBoxPeriod4)
        Me.TabPageMISC.Controls.Add(Me.GroupBoxPeriod3)
        Me.TabPageMISC.Controls.Add(Me.GroupBoxPeriod2)
        Me.TabPageMISC.Controls.Add(Me.GroupBoxPeriod)
        Me.TabPageMISC.Controls.Add(Me.ReceivedRTB)
        Me.TabPageMISC.Controls.Add(Me.ButtonPLAY)
        Me.TabPageMISC.Controls.Add(Me.ButtonREQ)
        Me.TabPageMISC.Controls.Add(Me.ButtonFRM)
        Me.TabPageMISC.Controls.Add(Me.ButtonCONN)
        Me.TabPageMISC.Controls.Add(Me.BTN_RESET)
        Me.TabPageMISC.Location = New System.Drawing.Point(4, 34)
        Me.TabPageMISC.Name = "TabPageMISC"
        Me.TabPageMISC.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageMISC.TabIndex = 13
        Me.TabPageMISC.Text = "MISC"
        Me.TabPageMISC.UseVisualStyleBackColor = True
        '
        'CheckBoxData
        '
        Me.CheckBoxData.AutoSize = True
        Me.CheckBoxData.Location = New System.Drawing.Point(20, 183)
        Me.CheckBoxData.Name = "CheckBoxData"
        Me.CheckBoxData.Size = New System.Drawing.Size(105, 19)
        Me.CheckBoxData.TabIndex = 135
        Me.CheckBoxData.Text = "Enable Data"
        Me.CheckBoxData.UseVisualStyleBackColor = True
        '
        'LabelAN0
        '
        Me.LabelAN0.AutoSize = True
        Me.LabelAN0.Location = New System.Drawing.Point(1000, 128)
        Me.LabelAN0.Name = "LabelAN0"
        Me.LabelAN0.Size = New System.Drawing.Size(37, 15)
        Me.LabelAN0.TabIndex = 134
        Me.LabelAN0.Text = "AN0:"
        '
        'LabelAN3
        '
        Me.LabelAN3.AutoSize = True
        Me.LabelAN3.Location = New System.Drawing.Point(1000, 177)
        Me.LabelAN3.Name = "LabelAN3"
        Me.LabelAN3.Size = New System.Drawing.Size(37, 15)
        Me.LabelAN3.TabIndex = 133
        Me.LabelAN3.Text = "AN3:"
        '
        'LabelAN2
        '
        Me.LabelAN2.AutoSize = True
        Me.LabelAN2.Location = New System.Drawing.Point(1000, 158)
        Me.LabelAN2.Name = "LabelAN2"
        Me.LabelAN2.Size = New System.Drawing.Size(37, 15)
        Me.LabelAN2.TabIndex = 132
        Me.LabelAN2.Text = "AN2:"
        '
        'LabelAN1
        '
        Me.LabelAN1.AutoSize = True
        Me.LabelAN1.Location = New System.Drawing.Point(1000, 143)
        Me.LabelAN1.Name = "LabelAN1"
        Me.LabelAN1.Size = New System.Drawing.Size(37, 15)
        Me.LabelAN1.TabIndex = 131
        Me.LabelAN1.Text = "AN1:"
        '
        'LabelZ
        '
        Me.LabelZ.AutoSize = True
        Me.LabelZ.Location = New System.Drawing.Point(996, 248)
        Me.LabelZ.Name = "LabelZ"
        Me.LabelZ.Size = New System.Drawing.Size(67, 15)
        Me.LabelZ.TabIndex = 130
        Me.LabelZ.Text = "Label328"
        '
        'LabelY
        '
        Me.LabelY.AutoSize = True
        Me.LabelY.Location = New System.Drawing.Point(996, 233)
        Me.LabelY.Name = "LabelY"
        Me.LabelY.Size = New System.Drawing.Size(67, 15)
        Me.LabelY.TabIndex = 129
        Me.LabelY.Text = "Label327"
        '
        'LabelX
        '
        Me.LabelX.AutoSize = True
        Me.LabelX.Location = New System.Drawing.Point(996, 215)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(67, 15)
        Me.LabelX.TabIndex = 128
        Me.LabelX.Text = "Label326"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(96, 562)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(67, 15)
        Me.Label323.TabIndex = 127
        Me.Label323.Text = "Label323"
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Location = New System.Drawing.Point(119, 535)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(65, 15)
        Me.Label322.TabIndex = 126
        Me.Label322.Text = "Dataload"
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(879, 75)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(98, 22)
        Me.Button10.TabIndex = 125
        Me.Button10.Text = "RESET MCU"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TB5
        '
        Me.TB5.Location = New System.Drawing.Point(327, 205)
        Me.TB5.Margin = New System.Windows.Forms.Padding(2)
        Me.TB5.Name = "TB5"
        Me.TB5.Size = New System.Drawing.Size(76, 21)
        Me.TB5.TabIndex = 124
        Me.TB5.Text = "25"
        Me.TB5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB4
        '
        Me.TB4.Location = New System.Drawing.Point(252, 205)
        Me.TB4.Margin = New System.Windows.Forms.Padding(2)
        Me.TB4.Name = "TB4"
        Me.TB4.Size = New System.Drawing.Size(76, 21)
        Me.TB4.TabIndex = 123
        Me.TB4.Text = "25"
        Me.TB4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB3
        '
        Me.TB3.Location = New System.Drawing.Point(177, 205)
        Me.TB3.Margin = New System.Windows.Forms.Padding(2)
        Me.TB3.Name = "TB3"
        Me.TB3.Size = New System.Drawing.Size(76, 21)
        Me.TB3.TabIndex = 122
        Me.TB3.Text = "25"
        Me.TB3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB2
        '
        Me.TB2.Location = New System.Drawing.Point(102, 205)
        Me.TB2.Margin = New System.Windows.Forms.Padding(2)
        Me.TB2.Name = "TB2"
        Me.TB2.Size = New System.Drawing.Size(76, 21)
        Me.TB2.TabIndex = 121
        Me.TB2.Text = "25"
        Me.TB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB1
        '
        Me.TB1.Location = New System.Drawing.Point(27, 205)
        Me.TB1.Margin = New System.Windows.Forms.Padding(2)
        Me.TB1.Name = "TB1"
        Me.TB1.Size = New System.Drawing.Size(76, 21)
        Me.TB1.TabIndex = 120
        Me.TB1.Text = "25"
        Me.TB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label351
        '
        Me.Label351.AutoSize = True
        Me.Label351.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label351.Location = New System.Drawing.Point(407, 433)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(59, 15)
        Me.Label351.TabIndex = 119
        Me.Label351.Text = "Label351"
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label352.Location = New System.Drawing.Point(327, 433)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(59, 15)
        Me.Label352.TabIndex = 118
        Me.Label352.Text = "Label352"
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(407, 450)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(59, 15)
        Me.Label297.TabIndex = 117
        Me.Label297.Text = "Label297"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(407, 412)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(59, 15)
        Me.Label296.TabIndex = 116
        Me.Label296.Text = "Label296"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.Location = New System.Drawing.Point(407, 390)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(59, 15)
        Me.Label295.TabIndex = 115
        Me.Label295.Text = "Label295"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.Location = New System.Drawing.Point(407, 367)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(59, 15)
        Me.Label294.TabIndex = 114
        Me.Label294.Text = "Label294"
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.Location = New System.Drawing.Point(407, 343)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(59, 15)
        Me.Label293.TabIndex = 113
        Me.Label293.Text = "Label293"
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.Location = New System.Drawing.Point(327, 450)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(59, 15)
        Me.Label292.TabIndex = 112
        Me.Label292.Text = "Label292"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.Location = New System.Drawing.Point(327, 412)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(59, 15)
        Me.Label291.TabIndex = 111
        Me.Label291.Text = "Label291"
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.Location = New System.Drawing.Point(327, 390)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(59, 15)
        Me.Label290.TabIndex = 110
        Me.Label290.Text = "Label290"
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.Location = New System.Drawing.Point(327, 367)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(59, 15)
        Me.Label288.TabIndex = 109
        Me.Label288.Text = "Label288"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.Location = New System.Drawing.Point(327, 343)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(59, 15)
        Me.Label287.TabIndex = 108
        Me.Label287.Text = "Label287"
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.Location = New System.Drawing.Point(18, 422)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(75, 15)
        Me.Label286.TabIndex = 107
        Me.Label286.Text = "MAX Volts = "
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.Location = New System.Drawing.Point(18, 407)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(117, 15)
        Me.Label281.TabIndex = 106
        Me.Label281.Text = "MAX DO1 Current = "
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.Location = New System.Drawing.Point(18, 391)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(101, 15)
        Me.Label277.TabIndex = 105
        Me.Label277.Text = "MAX D Current = "
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(17, 376)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(100, 15)
        Me.Label243.TabIndex = 104
        Me.Label243.Text = "MAX C Current = "
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(18, 361)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(100, 15)
        Me.Label242.TabIndex = 103
        Me.Label242.Text = "MAX B Current = "
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(18, 346)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(99, 15)
        Me.Label241.TabIndex = 102
        Me.Label241.Text = "MAX A Current = "
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(18, 330)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(66, 15)
        Me.Label238.TabIndex = 101
        Me.Label238.Text = "MAX AI2 = "
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(18, 308)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(66, 15)
        Me.Label228.TabIndex = 100
        Me.Label228.Text = "MAX AI1 = "
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.Location = New System.Drawing.Point(199, 433)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 98
        Me.Button8.Text = "Button1"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(200, 412)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(74, 15)
        Me.Label227.TabIndex = 23
        Me.Label227.Text = "NumShifts ="
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label195.Location = New System.Drawing.Point(200, 397)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(83, 15)
        Me.Label195.TabIndex = 22
        Me.Label195.Text = "PWM Faults ="
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label233)
        Me.GroupBox9.Controls.Add(Me.Label234)
        Me.GroupBox9.Controls.Add(Me.Label235)
        Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(263, 22)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(240, 75)
        Me.GroupBox9.TabIndex = 96
        Me.GroupBox9.TabStop = False
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Location = New System.Drawing.Point(19, 50)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(130, 15)
        Me.Label233.TabIndex = 2
        Me.Label233.Text = "Connection Type = N/A"
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Location = New System.Drawing.Point(19, 31)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(138, 15)
        Me.Label234.TabIndex = 1
        Me.Label234.Text = "Firmware Version =  N/A"
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Location = New System.Drawing.Point(4, 11)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(167, 15)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "Device Type = Not Connected"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label230)
        Me.GroupBox7.Controls.Add(Me.Label231)
        Me.GroupBox7.Controls.Add(Me.Label232)
        Me.GroupBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(512, 22)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(240, 75)
        Me.GroupBox7.TabIndex = 95
        Me.GroupBox7.TabStop = False
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Location = New System.Drawing.Point(19, 50)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(130, 15)
        Me.Label230.TabIndex = 2
        Me.Label230.Text = "Connection Type = N/A"
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Location = New System.Drawing.Point(19, 31)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(138, 15)
        Me.Label231.TabIndex = 1
        Me.Label231.Text = "Firmware Version =  N/A"
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Location = New System.Drawing.Point(4, 11)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(167, 15)
        Me.Label232.TabIndex = 0
        Me.Label232.Text = "Device Type = Not Connected"
        '
        'CheckBoxResumeAuto
        '
        Me.CheckBoxResumeAuto.AutoSize = True
        Me.CheckBoxResumeAuto.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxResumeAuto.Location = New System.Drawing.Point(285, 287)
        Me.CheckBoxResumeAuto.Name = "CheckBoxResumeAuto"
        Me.CheckBoxResumeAuto.Size = New System.Drawing.Size(175, 19)
        Me.CheckBoxResumeAuto.TabIndex = 93
        Me.CheckBoxResumeAuto.Text = "Resume TCU automatically"
        Me.CheckBoxResumeAuto.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.Label215)
        Me.GroupBox3.Controls.Add(Me.TextBoxEnterSN)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(21, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(230, 72)
        Me.GroupBox3.TabIndex = 92
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Serial Number"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Location = New System.Drawing.Point(134, 23)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(87, 15)
        Me.Label216.TabIndex = 87
        Me.Label216.Text = "Serial Number"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Location = New System.Drawing.Point(32, 47)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(59, 15)
        Me.Label215.TabIndex = 86
        Me.Label215.Text = "Label215"
        '
        'TextBoxEnterSN
        '
        Me.TextBoxEnterSN.Location = New System.Drawing.Point(6, 20)
        Me.TextBoxEnterSN.Name = "TextBoxEnterSN"
        Me.TextBoxEnterSN.Size = New System.Drawing.Size(121, 21)
        Me.TextBoxEnterSN.TabIndex = 85
        Me.TextBoxEnterSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxEnterSN.WordWrap = False
        '
        'GroupBoxPeriod4
        '
        Me.GroupBoxPeriod4.Controls.Add(Me.RichTextBox5)
        Me.GroupBoxPeriod4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPeriod4.Location = New System.Drawing.Point(832, 188)
        Me.GroupBoxPeriod4.Name = "GroupBoxPeriod4"
        Me.GroupBoxPeriod4.Size = New System.Drawing.Size(115, 432)
        Me.GroupBoxPeriod4.TabIndex = 91
        Me.GroupBoxPeriod4.TabStop = False
        Me.GroupBoxPeriod4.Text = "Period4"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.Location = New System.Drawing.Point(6, 20)
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.Size = New System.Drawing.Size(100, 406)
        Me.RichTextBox5.TabIndex = 96
        Me.RichTextBox5.Text = ""
        '
        'GroupBoxPeriod3
        '
        Me.GroupBoxPeriod3.Controls.Add(Me.RichTextBox4)
        Me.GroupBoxPeriod3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPeriod3.Location = New System.Drawing.Point(717, 188)
        Me.GroupBoxPeriod3.Name = "GroupBoxPeriod3"
        Me.GroupBoxPeriod3.Size = New System.Drawing.Size(115, 432)
        Me.GroupBoxPeriod3.TabIndex = 90
        Me.GroupBoxPeriod3.TabStop = False
        Me.GroupBoxPeriod3.Text = "Period3"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(5, 20)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(100, 406)
        Me.RichTextBox4.TabIndex = 95
        Me.RichTextBox4.Text = ""
        '
        'GroupBoxPeriod2
        '
        Me.GroupBoxPeriod2.Controls.Add(Me.RichTextBox3)
        Me.GroupBoxPeriod2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPeriod2.Location = New System.Drawing.Point(596, 188)
        Me.GroupBoxPeriod2.Name = "GroupBoxPeriod2"
        Me.GroupBoxPeriod2.Size = New System.Drawing.Size(115, 432)
        Me.GroupBoxPeriod2.TabIndex = 89
        Me.GroupBoxPeriod2.TabStop = False
        Me.GroupBoxPeriod2.Text = "Period2"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(9, 20)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(100, 406)
        Me.RichTextBox3.TabIndex = 94
        Me.RichTextBox3.Text = ""
        '
        'GroupBoxPeriod
        '
        Me.GroupBoxPeriod.Controls.Add(Me.RichTextBox2)
        Me.GroupBoxPeriod.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxPeriod.Location = New System.Drawing.Point(475, 188)

    End Sub

End Class
