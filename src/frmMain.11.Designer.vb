Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.GroupBox72.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox72.Name = "GroupBox72"
        Me.GroupBox72.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox72.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox72.TabIndex = 19
        Me.GroupBox72.TabStop = False
        Me.GroupBox72.Text = "Economy / Sport Switch"
        '
        'RBfnMapHigh
        '
        Me.RBfnMapHigh.AutoSize = True
        Me.RBfnMapHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnMapHigh.Name = "RBfnMapHigh"
        Me.RBfnMapHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnMapHigh.TabIndex = 91
        Me.RBfnMapHigh.Text = "Active high"
        Me.RBfnMapHigh.UseVisualStyleBackColor = True
        '
        'CBfnMapSw
        '
        Me.CBfnMapSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnMapSw.FormattingEnabled = True
        Me.CBfnMapSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnMapSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnMapSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnMapSw.Name = "CBfnMapSw"
        Me.CBfnMapSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnMapSw.TabIndex = 6
        '
        'RBfnMapLow
        '
        Me.RBfnMapLow.AutoSize = True
        Me.RBfnMapLow.Checked = True
        Me.RBfnMapLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnMapLow.Name = "RBfnMapLow"
        Me.RBfnMapLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnMapLow.TabIndex = 90
        Me.RBfnMapLow.TabStop = True
        Me.RBfnMapLow.Text = "Active low"
        Me.RBfnMapLow.UseVisualStyleBackColor = True
        '
        'GroupBox71
        '
        Me.GroupBox71.Controls.Add(Me.RBfnAutoHigh)
        Me.GroupBox71.Controls.Add(Me.CBfnAutoSw)
        Me.GroupBox71.Controls.Add(Me.RBfnAutoLow)
        Me.GroupBox71.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox71.Location = New System.Drawing.Point(10, 260)
        Me.GroupBox71.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox71.Name = "GroupBox71"
        Me.GroupBox71.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox71.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox71.TabIndex = 18
        Me.GroupBox71.TabStop = False
        Me.GroupBox71.Text = "Auto / Manual Switch"
        '
        'RBfnAutoHigh
        '
        Me.RBfnAutoHigh.AutoSize = True
        Me.RBfnAutoHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnAutoHigh.Name = "RBfnAutoHigh"
        Me.RBfnAutoHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnAutoHigh.TabIndex = 91
        Me.RBfnAutoHigh.Text = "Active high"
        Me.RBfnAutoHigh.UseVisualStyleBackColor = True
        '
        'CBfnAutoSw
        '
        Me.CBfnAutoSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnAutoSw.FormattingEnabled = True
        Me.CBfnAutoSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnAutoSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnAutoSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnAutoSw.Name = "CBfnAutoSw"
        Me.CBfnAutoSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnAutoSw.TabIndex = 6
        '
        'RBfnAutoLow
        '
        Me.RBfnAutoLow.AutoSize = True
        Me.RBfnAutoLow.Checked = True
        Me.RBfnAutoLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnAutoLow.Name = "RBfnAutoLow"
        Me.RBfnAutoLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnAutoLow.TabIndex = 90
        Me.RBfnAutoLow.TabStop = True
        Me.RBfnAutoLow.Text = "Active low"
        Me.RBfnAutoLow.UseVisualStyleBackColor = True
        '
        'GroupBox70
        '
        Me.GroupBox70.Controls.Add(Me.RBfnBrakeHigh)
        Me.GroupBox70.Controls.Add(Me.CBfnBrakeSw)
        Me.GroupBox70.Controls.Add(Me.RBfnBrakeLow)
        Me.GroupBox70.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox70.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox70.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox70.Name = "GroupBox70"
        Me.GroupBox70.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox70.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox70.TabIndex = 17
        Me.GroupBox70.TabStop = False
        Me.GroupBox70.Text = "Brake Switch"
        '
        'RBfnBrakeHigh
        '
        Me.RBfnBrakeHigh.AutoSize = True
        Me.RBfnBrakeHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnBrakeHigh.Name = "RBfnBrakeHigh"
        Me.RBfnBrakeHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnBrakeHigh.TabIndex = 91
        Me.RBfnBrakeHigh.Text = "Active high"
        Me.RBfnBrakeHigh.UseVisualStyleBackColor = True
        '
        'CBfnBrakeSw
        '
        Me.CBfnBrakeSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnBrakeSw.FormattingEnabled = True
        Me.CBfnBrakeSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnBrakeSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnBrakeSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnBrakeSw.Name = "CBfnBrakeSw"
        Me.CBfnBrakeSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnBrakeSw.TabIndex = 6
        '
        'RBfnBrakeLow
        '
        Me.RBfnBrakeLow.AutoSize = True
        Me.RBfnBrakeLow.Checked = True
        Me.RBfnBrakeLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnBrakeLow.Name = "RBfnBrakeLow"
        Me.RBfnBrakeLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnBrakeLow.TabIndex = 90
        Me.RBfnBrakeLow.TabStop = True
        Me.RBfnBrakeLow.Text = "Active low"
        Me.RBfnBrakeLow.UseVisualStyleBackColor = True
        '
        'GroupBox77
        '
        Me.GroupBox77.Controls.Add(Me.RBfnStallHigh)
        Me.GroupBox77.Controls.Add(Me.CBfnStallSw)
        Me.GroupBox77.Controls.Add(Me.RBfnStallLow)
        Me.GroupBox77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox77.Location = New System.Drawing.Point(10, 500)
        Me.GroupBox77.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox77.Name = "GroupBox77"
        Me.GroupBox77.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox77.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox77.TabIndex = 16
        Me.GroupBox77.TabStop = False
        Me.GroupBox77.Text = "Stall Up Switch"
        '
        'RBfnStallHigh
        '
        Me.RBfnStallHigh.AutoSize = True
        Me.RBfnStallHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnStallHigh.Name = "RBfnStallHigh"
        Me.RBfnStallHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnStallHigh.TabIndex = 91
        Me.RBfnStallHigh.Text = "Active high"
        Me.RBfnStallHigh.UseVisualStyleBackColor = True
        '
        'CBfnStallSw
        '
        Me.CBfnStallSw.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnStallSw.FormattingEnabled = True
        Me.CBfnStallSw.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnStallSw.Location = New System.Drawing.Point(10, 20)
        Me.CBfnStallSw.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnStallSw.Name = "CBfnStallSw"
        Me.CBfnStallSw.Size = New System.Drawing.Size(180, 23)
        Me.CBfnStallSw.TabIndex = 6
        '
        'RBfnStallLow
        '
        Me.RBfnStallLow.AutoSize = True
        Me.RBfnStallLow.Checked = True
        Me.RBfnStallLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnStallLow.Name = "RBfnStallLow"
        Me.RBfnStallLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnStallLow.TabIndex = 90
        Me.RBfnStallLow.TabStop = True
        Me.RBfnStallLow.Text = "Active low"
        Me.RBfnStallLow.UseVisualStyleBackColor = True
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.RBfnDnBtnHigh)
        Me.GroupBox59.Controls.Add(Me.CBfnDnBtn)
        Me.GroupBox59.Controls.Add(Me.RBfnDnBtnLow)
        Me.GroupBox59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox59.Location = New System.Drawing.Point(10, 100)
        Me.GroupBox59.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox59.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox59.TabIndex = 16
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "Down Shift Button"
        '
        'RBfnDnBtnHigh
        '
        Me.RBfnDnBtnHigh.AutoSize = True
        Me.RBfnDnBtnHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnDnBtnHigh.Name = "RBfnDnBtnHigh"
        Me.RBfnDnBtnHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnDnBtnHigh.TabIndex = 91
        Me.RBfnDnBtnHigh.Text = "Active high"
        Me.RBfnDnBtnHigh.UseVisualStyleBackColor = True
        '
        'CBfnDnBtn
        '
        Me.CBfnDnBtn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBfnDnBtn.FormattingEnabled = True
        Me.CBfnDnBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBfnDnBtn.Location = New System.Drawing.Point(10, 20)
        Me.CBfnDnBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.CBfnDnBtn.Name = "CBfnDnBtn"
        Me.CBfnDnBtn.Size = New System.Drawing.Size(180, 23)
        Me.CBfnDnBtn.TabIndex = 6
        '
        'RBfnDnBtnLow
        '
        Me.RBfnDnBtnLow.AutoSize = True
        Me.RBfnDnBtnLow.Checked = True
        Me.RBfnDnBtnLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnDnBtnLow.Name = "RBfnDnBtnLow"
        Me.RBfnDnBtnLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnDnBtnLow.TabIndex = 90
        Me.RBfnDnBtnLow.TabStop = True
        Me.RBfnDnBtnLow.Text = "Active low"
        Me.RBfnDnBtnLow.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.RBfnUpBtnHigh)
        Me.GroupBox31.Controls.Add(Me.CbFnUpBtn)
        Me.GroupBox31.Controls.Add(Me.RBfnUpBtnLow)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox31.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox31.TabIndex = 15
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "Up Shift Button"
        '
        'RBfnUpBtnHigh
        '
        Me.RBfnUpBtnHigh.AutoSize = True
        Me.RBfnUpBtnHigh.Location = New System.Drawing.Point(110, 50)
        Me.RBfnUpBtnHigh.Name = "RBfnUpBtnHigh"
        Me.RBfnUpBtnHigh.Size = New System.Drawing.Size(83, 19)
        Me.RBfnUpBtnHigh.TabIndex = 91
        Me.RBfnUpBtnHigh.Text = "Active high"
        Me.RBfnUpBtnHigh.UseVisualStyleBackColor = True
        '
        'CbFnUpBtn
        '
        Me.CbFnUpBtn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFnUpBtn.FormattingEnabled = True
        Me.CbFnUpBtn.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CbFnUpBtn.Location = New System.Drawing.Point(10, 20)
        Me.CbFnUpBtn.Margin = New System.Windows.Forms.Padding(2)
        Me.CbFnUpBtn.Name = "CbFnUpBtn"
        Me.CbFnUpBtn.Size = New System.Drawing.Size(180, 23)
        Me.CbFnUpBtn.TabIndex = 6
        '
        'RBfnUpBtnLow
        '
        Me.RBfnUpBtnLow.AutoSize = True
        Me.RBfnUpBtnLow.Checked = True
        Me.RBfnUpBtnLow.Location = New System.Drawing.Point(5, 50)
        Me.RBfnUpBtnLow.Name = "RBfnUpBtnLow"
        Me.RBfnUpBtnLow.Size = New System.Drawing.Size(78, 19)
        Me.RBfnUpBtnLow.TabIndex = 90
        Me.RBfnUpBtnLow.TabStop = True
        Me.RBfnUpBtnLow.Text = "Active low"
        Me.RBfnUpBtnLow.UseVisualStyleBackColor = True
        '
        'GroupBoxDIx
        '
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI10)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI5)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI9)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI4)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI8)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI3)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI7)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI2)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI6)
        Me.GroupBoxDIx.Controls.Add(Me.GroupBoxDI1)
        Me.GroupBoxDIx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxDIx.Location = New System.Drawing.Point(1151, 20)
        Me.GroupBoxDIx.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIx.Name = "GroupBoxDIx"
        Me.GroupBoxDIx.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDIx.Size = New System.Drawing.Size(161, 565)
        Me.GroupBoxDIx.TabIndex = 85
        Me.GroupBoxDIx.TabStop = False
        Me.GroupBoxDIx.Text = "DIx Config"
        '
        'GroupBoxDI10
        '
        Me.GroupBoxDI10.Controls.Add(Me.ComboBoxDI10)
        Me.GroupBoxDI10.Location = New System.Drawing.Point(14, 438)
        Me.GroupBoxDI10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI10.Name = "GroupBoxDI10"
        Me.GroupBoxDI10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI10.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI10.TabIndex = 14
        Me.GroupBoxDI10.TabStop = False
        Me.GroupBoxDI10.Text = "Digital Input 10"
        '
        'ComboBoxDI10
        '
        Me.ComboBoxDI10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI10.FormattingEnabled = True
        Me.ComboBoxDI10.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI10.Name = "ComboBoxDI10"
        Me.ComboBoxDI10.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI10.TabIndex = 6
        '
        'GroupBoxDI5
        '
        Me.GroupBoxDI5.Controls.Add(Me.ComboBoxDI5)
        Me.GroupBoxDI5.Location = New System.Drawing.Point(10, 200)
        Me.GroupBoxDI5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI5.Name = "GroupBoxDI5"
        Me.GroupBoxDI5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI5.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI5.TabIndex = 14
        Me.GroupBoxDI5.TabStop = False
        Me.GroupBoxDI5.Text = "Digital Input 5"
        '
        'ComboBoxDI5
        '
        Me.ComboBoxDI5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI5.FormattingEnabled = True
        Me.ComboBoxDI5.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI5.Name = "ComboBoxDI5"
        Me.ComboBoxDI5.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI5.TabIndex = 6
        '
        'GroupBoxDI9
        '
        Me.GroupBoxDI9.Controls.Add(Me.ComboBoxDI9)
        Me.GroupBoxDI9.Location = New System.Drawing.Point(14, 393)
        Me.GroupBoxDI9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI9.Name = "GroupBoxDI9"
        Me.GroupBoxDI9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI9.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI9.TabIndex = 13
        Me.GroupBoxDI9.TabStop = False
        Me.GroupBoxDI9.Text = "Digital Input 9"
        '
        'ComboBoxDI9
        '
        Me.ComboBoxDI9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI9.FormattingEnabled = True
        Me.ComboBoxDI9.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI9.Name = "ComboBoxDI9"
        Me.ComboBoxDI9.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI9.TabIndex = 6
        '
        'GroupBoxDI4
        '
        Me.GroupBoxDI4.Controls.Add(Me.ComboBoxDI4)
        Me.GroupBoxDI4.Location = New System.Drawing.Point(10, 155)
        Me.GroupBoxDI4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI4.Name = "GroupBoxDI4"
        Me.GroupBoxDI4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI4.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI4.TabIndex = 13
        Me.GroupBoxDI4.TabStop = False
        Me.GroupBoxDI4.Text = "Digital Input 4"
        '
        'ComboBoxDI4
        '
        Me.ComboBoxDI4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI4.FormattingEnabled = True
        Me.ComboBoxDI4.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI4.Name = "ComboBoxDI4"
        Me.ComboBoxDI4.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI4.TabIndex = 6
        '
        'GroupBoxDI8
        '
        Me.GroupBoxDI8.Controls.Add(Me.ComboBoxDI8)
        Me.GroupBoxDI8.Location = New System.Drawing.Point(14, 349)
        Me.GroupBoxDI8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI8.Name = "GroupBoxDI8"
        Me.GroupBoxDI8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI8.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI8.TabIndex = 12
        Me.GroupBoxDI8.TabStop = False
        Me.GroupBoxDI8.Text = "Digital Input 8"
        '
        'ComboBoxDI8
        '
        Me.ComboBoxDI8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI8.FormattingEnabled = True
        Me.ComboBoxDI8.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI8.Name = "ComboBoxDI8"
        Me.ComboBoxDI8.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI8.TabIndex = 6
        '
        'GroupBoxDI3
        '
        Me.GroupBoxDI3.Controls.Add(Me.ComboBoxDI3)
        Me.GroupBoxDI3.Location = New System.Drawing.Point(10, 111)
        Me.GroupBoxDI3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI3.Name = "GroupBoxDI3"
        Me.GroupBoxDI3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI3.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI3.TabIndex = 12
        Me.GroupBoxDI3.TabStop = False
        Me.GroupBoxDI3.Text = "Digital Input 3"
        '
        'ComboBoxDI3
        '
        Me.ComboBoxDI3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI3.FormattingEnabled = True
        Me.ComboBoxDI3.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI3.Name = "ComboBoxDI3"
        Me.ComboBoxDI3.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI3.TabIndex = 6
        '
        'GroupBoxDI7
        '
        Me.GroupBoxDI7.Controls.Add(Me.ComboBoxDI7)
        Me.GroupBoxDI7.Location = New System.Drawing.Point(14, 305)
        Me.GroupBoxDI7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI7.Name = "GroupBoxDI7"
        Me.GroupBoxDI7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI7.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI7.TabIndex = 11
        Me.GroupBoxDI7.TabStop = False
        Me.GroupBoxDI7.Text = "Digital Input 7"
        '
        'ComboBoxDI7
        '
        Me.ComboBoxDI7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI7.FormattingEnabled = True
        Me.ComboBoxDI7.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI7.Name = "ComboBoxDI7"
        Me.ComboBoxDI7.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI7.TabIndex = 6
        '
        'GroupBoxDI2
        '
        Me.GroupBoxDI2.Controls.Add(Me.ComboBoxDI2)
        Me.GroupBoxDI2.Location = New System.Drawing.Point(10, 67)
        Me.GroupBoxDI2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI2.Name = "GroupBoxDI2"
        Me.GroupBoxDI2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI2.Size = New System.Drawing.Size(134, 42)
        Me.GroupBoxDI2.TabIndex = 11
        Me.GroupBoxDI2.TabStop = False
        Me.GroupBoxDI2.Text = "Digital Input 2"
        '
        'ComboBoxDI2
        '
        Me.ComboBoxDI2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI2.FormattingEnabled = True
        Me.ComboBoxDI2.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI2.Name = "ComboBoxDI2"
        Me.ComboBoxDI2.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI2.TabIndex = 6
        '
        'GroupBoxDI6
        '
        Me.GroupBoxDI6.Controls.Add(Me.ComboBoxDI6)
        Me.GroupBoxDI6.Location = New System.Drawing.Point(14, 260)
        Me.GroupBoxDI6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI6.Name = "GroupBoxDI6"
        Me.GroupBoxDI6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI6.Size = New System.Drawing.Size(134, 43)
        Me.GroupBoxDI6.TabIndex = 10
        Me.GroupBoxDI6.TabStop = False
        Me.GroupBoxDI6.Text = "Digital Input 6"
        '
        'ComboBoxDI6
        '
        Me.ComboBoxDI6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI6.FormattingEnabled = True
        Me.ComboBoxDI6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBoxDI6.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI6.Name = "ComboBoxDI6"
        Me.ComboBoxDI6.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI6.TabIndex = 6
        '
        'GroupBoxDI1
        '
        Me.GroupBoxDI1.Controls.Add(Me.ComboBoxDI1)
        Me.GroupBoxDI1.Location = New System.Drawing.Point(7, 15)
        Me.GroupBoxDI1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI1.Name = "GroupBoxDI1"
        Me.GroupBoxDI1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxDI1.Size = New System.Drawing.Size(134, 43)
        Me.GroupBoxDI1.TabIndex = 10
        Me.GroupBoxDI1.TabStop = False
        Me.GroupBoxDI1.Text = "Digital Input 1"
        '
        'ComboBoxDI1
        '
        Me.ComboBoxDI1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDI1.FormattingEnabled = True
        Me.ComboBoxDI1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBoxDI1.Location = New System.Drawing.Point(3, 17)
        Me.ComboBoxDI1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxDI1.Name = "ComboBoxDI1"
        Me.ComboBoxDI1.Size = New System.Drawing.Size(128, 23)
        Me.ComboBoxDI1.TabIndex = 6
        '
        'GroupBoxAIx
        '
        Me.GroupBoxAIx.Controls.Add(Me.GroupBox90)
        Me.GroupBoxAIx.Controls.Add(Me.GroupBox91)
        Me.GroupBoxAIx.Controls.Add(Me.GbPres2)
        Me.GroupBoxAIx.Controls.Add(Me.GBpres1)
        Me.GroupBoxAIx.Controls.Add(Me.GBtemp)
        Me.GroupBoxAIx.Controls.Add(Me.GBprnd)
        Me.GroupBoxAIx.Controls.Add(Me.GBtps)
        Me.GroupBoxAIx.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxAIx.Location = New System.Drawing.Point(240, 10)
        Me.GroupBoxAIx.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAIx.Name = "GroupBoxAIx"
        Me.GroupBoxAIx.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAIx.Size = New System.Drawing.Size(220, 585)
        Me.GroupBoxAIx.TabIndex = 87
        Me.GroupBoxAIx.TabStop = False
        Me.GroupBoxAIx.Text = "AIx Config"
        '
        'GroupBox90
        '
        Me.GroupBox90.Controls.Add(Me.Button14)
        Me.GroupBox90.Controls.Add(Me.CheckBox147)
        Me.GroupBox90.Controls.Add(Me.ComboBox29)
        Me.GroupBox90.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox90.Location = New System.Drawing.Point(10, 500)
        Me.GroupBox90.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox90.Name = "GroupBox90"
        Me.GroupBox90.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox90.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox90.TabIndex = 22
        Me.GroupBox90.TabStop = False
        Me.GroupBox90.Text = "Generic Sensor #2"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.Location = New System.Drawing.Point(151, 48)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(46, 23)
        Me.Button14.TabIndex = 9
        Me.Button14.Text = "Config"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'CheckBox147
        '
        Me.CheckBox147.AutoSize = True
        Me.CheckBox147.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox147.Name = "CheckBox147"
        Me.CheckBox147.Size = New System.Drawing.Size(123, 19)
        Me.CheckBox147.TabIndex = 8
        Me.CheckBox147.Text = "Enable 1K pull up"
        Me.CheckBox147.UseVisualStyleBackColor = True
        '
        'ComboBox29
        '
        Me.ComboBox29.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox29.FormattingEnabled = True
        Me.ComboBox29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox29.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox29.Name = "ComboBox29"
        Me.ComboBox29.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox29.TabIndex = 6
        '
        'GroupBox91
        '
        Me.GroupBox91.Controls.Add(Me.Button13)
        Me.GroupBox91.Controls.Add(Me.CheckBox146)
        Me.GroupBox91.Controls.Add(Me.ComboBox30)
        Me.GroupBox91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox91.Location = New System.Drawing.Point(10, 420)
        Me.GroupBox91.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox91.Name = "GroupBox91"
        Me.GroupBox91.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox91.Size = New System.Drawing.Size(200, 75)
        Me.GroupBox91.TabIndex = 21
        Me.GroupBox91.TabStop = False
        Me.GroupBox91.Text = "Generic Sensor #1"
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(151, 48)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(46, 23)
        Me.Button13.TabIndex = 9
        Me.Button13.Text = "Config"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'CheckBox146
        '
        Me.CheckBox146.AutoSize = True
        Me.CheckBox146.Location = New System.Drawing.Point(10, 48)
        Me.CheckBox146.Name = "CheckBox146"
        Me.CheckBox146.Size = New System.Drawing.Size(123, 19)
        Me.CheckBox146.TabIndex = 8
        Me.CheckBox146.Text = "Enable 1K pull up"
        Me.CheckBox146.UseVisualStyleBackColor = True
        '
        'ComboBox30
        '
        Me.ComboBox30.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox30.FormattingEnabled = True
        Me.ComboBox30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox30.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox30.Name = "ComboBox30"
        Me.ComboBox30.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox30.TabIndex = 6
        '
        'GbPres2
        '
        Me.GbPres2.Controls.Add(Me.Button11)
        Me.GbPres2.Controls.Add(Me.ComboBox31)
        Me.GbPres2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GbPres2.Location = New System.Drawing.Point(10, 340)
        Me.GbPres2.Margin = New System.Windows.Forms.Padding(2)
        Me.GbPres2.Name = "GbPres2"
        Me.GbPres2.Padding = New System.Windows.Forms.Padding(2)
        Me.GbPres2.Size = New System.Drawing.Size(200, 75)
        Me.GbPres2.TabIndex = 20
        Me.GbPres2.TabStop = False
        Me.GbPres2.Text = "Pressure Sensor #2"
        '
        'Button11
        '
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.Location = New System.Drawing.Point(151, 48)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(46, 23)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "Config"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'ComboBox31
        '
        Me.ComboBox31.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox31.FormattingEnabled = True
        Me.ComboBox31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox31.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox31.Name = "ComboBox31"
        Me.ComboBox31.Size = New System.Drawing.Size(180, 23)
        Me.ComboBox31.TabIndex = 6
        '
        'GBpres1
        '
        Me.GBpres1.Controls.Add(Me.Button5)
        Me.GBpres1.Controls.Add(Me.CbFnPres)
        Me.GBpres1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBpres1.Location = New System.Drawing.Point(10, 260)
        Me.GBpres1.Margin = New System.Windows.Forms.Padding(2)
        Me.GBpres1.Name = "GBpres1"
        Me.GBpres1.Padding = New System.Windows.Forms.Padding(2)
        Me.GBpres1.Size = New System.Drawing.Size(200, 75)
        Me.GBpres1.TabIndex = 19
        Me.GBpres1.TabStop = False
        Me.GBpres1.Text = "Pressure Sensor #1"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(151, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(46, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "Config"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'CbFnPres
        '
        Me.CbFnPres.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFnPres.FormattingEnabled = True
        Me.CbFnPres.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CbFnPres.Location = New System.Drawing.Point(10, 20)
        Me.CbFnPres.Margin = New System.Windows.Forms.Padding(2)
        Me.CbFnPres.Name = "CbFnPres"
        Me.CbFnPres.Size = New System.Drawing.Size(180, 23)
        Me.CbFnPres.TabIndex = 6
        '
        'GBtemp
        '
        Me.GBtemp.Controls.Add(Me.Button6)
        Me.GBtemp.Controls.Add(Me.CBtemp1K)
        Me.GBtemp.Controls.Add(Me.CbFnTemp)
        Me.GBtemp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBtemp.Location = New System.Drawing.Point(10, 180)
        Me.GBtemp.Margin = New System.Windows.Forms.Padding(2)
        Me.GBtemp.Name = "GBtemp"
        Me.GBtemp.Padding = New System.Windows.Forms.Padding(2)
        Me.GBtemp.Size = New System.Drawing.Size(200, 75)
        Me.GBtemp.TabIndex = 18
        Me.GBtemp.TabStop = False
        Me.GBtemp.Text = "Temperature Sensor #1"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(151, 48)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(46, 23)
        Me.Button6.TabIndex = 9
        Me.Button6.Text = "Config"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'CBtemp1K
        '
        Me.CBtemp1K.AutoSize = True
        Me.CBtemp1K.Location = New System.Drawing.Point(10, 48)
        Me.CBtemp1K.Name = "CBtemp1K"
        Me.CBtemp1K.Size = New System.Drawing.Size(123, 19)
        Me.CBtemp1K.TabIndex = 8
        Me.CBtemp1K.Text = "Enable 1K pull up"
        Me.CBtemp1K.UseVisualStyleBackColor = True
        '
        'CbFnTemp
        '
        Me.CbFnTemp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFnTemp.FormattingEnabled = True
        Me.CbFnTemp.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CbFnTemp.Location = New System.Drawing.Point(10, 20)
        Me.CbFnTemp.Margin = New System.Windows.Forms.Padding(2)
        Me.CbFnTemp.Name = "CbFnTemp"
        Me.CbFnTemp.Size = New System.Drawing.Size(180, 23)
        Me.CbFnTemp.TabIndex = 6
        '
        'GBprnd
        '
        Me.GBprnd.Controls.Add(Me.CbFnPRND)
        Me.GBprnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBprnd.Location = New System.Drawing.Point(10, 100)
        Me.GBprnd.Margin = New System.Windows.Forms.Padding(2)
        Me.GBprnd.Name = "GBprnd"
        Me.GBprnd.Padding = New System.Windows.Forms.Padding(2)
        Me.GBprnd.Size = New System.Drawing.Size(200, 75)
        Me.GBprnd.TabIndex = 17
        Me.GBprnd.TabStop = False
        Me.GBprnd.Text = "Analog PRND"
        '
        'CbFnPRND
        '
        Me.CbFnPRND.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFnPRND.FormattingEnabled = True
        Me.CbFnPRND.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CbFnPRND.Location = New System.Drawing.Point(10, 20)
        Me.CbFnPRND.Margin = New System.Windows.Forms.Padding(2)
        Me.CbFnPRND.Name = "CbFnPRND"
        Me.CbFnPRND.Size = New System.Drawing.Size(180, 23)
        Me.CbFnPRND.TabIndex = 6
        '
        'GBtps
        '
        Me.GBtps.Controls.Add(Me.CbFnTPS)
        Me.GBtps.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBtps.Location = New System.Drawing.Point(10, 20)
        Me.GBtps.Margin = New System.Windows.Forms.Padding(2)
        Me.GBtps.Name = "GBtps"
        Me.GBtps.Padding = New System.Windows.Forms.Padding(2)
        Me.GBtps.Size = New System.Drawing.Size(200, 75)
        Me.GBtps.TabIndex = 16
        Me.GBtps.TabStop = False
        Me.GBtps.Text = "Throttle Position"
        '
        'CbFnTPS
        '
        Me.CbFnTPS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CbFnTPS.FormattingEnabled = True
        Me.CbFnTPS.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CbFnTPS.Location = New System.Drawing.Point(10, 20)
        Me.CbFnTPS.Margin = New System.Windows.Forms.Padding(2)
        Me.CbFnTPS.Name = "CbFnTPS"
        Me.CbFnTPS.Size = New System.Drawing.Size(180, 23)
        Me.CbFnTPS.TabIndex = 6
        '
        'GBFreqInput
        '
        Me.GBFreqInput.Controls.Add(Me.GBmph2)
        Me.GBFreqInput.Controls.Add(Me.GBoutputRPM)
        Me.GBFreqInput.Controls.Add(Me.GBinputRpm)
        Me.GBFreqInput.Controls.Add(Me.GBmph)
        Me.GBFreqInput.Controls.Add(Me.GBrpm)
        Me.GBFreqInput.Controls.Add(Me.GroupBoxInvertDI)
        Me.GBFreqInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBFreqInput.Location = New System.Drawing.Point(10, 10)
        Me.GBFreqInput.Margin = New System.Windows.Forms.Padding(2)
        Me.GBFreqInput.Name = "GBFreqInput"
        Me.GBFreqInput.Padding = New System.Windows.Forms.Padding(2)
        Me.GBFreqInput.Size = New System.Drawing.Size(220, 585)
        Me.GBFreqInput.TabIndex = 88
        Me.GBFreqInput.TabStop = False
        Me.GBFreqInput.Text = "Frequency Input Config"
        '
        'GBmph2
        '
        Me.GBmph2.Controls.Add(Me.RadioButton23)
        Me.GBmph2.Controls.Add(Me.RadioButton24)
        Me.GBmph2.Controls.Add(Me.CBSpeed2)
        Me.GBmph2.Location = New System.Drawing.Point(10, 340)
        Me.GBmph2.Margin = New System.Windows.Forms.Padding(2)
        Me.GBmph2.Name = "GBmph2"
        Me.GBmph2.Padding = New System.Windows.Forms.Padding(2)
        Me.GBmph2.Size = New System.Drawing.Size(200, 75)
        Me.GBmph2.TabIndex = 85
        Me.GBmph2.TabStop = False
        Me.GBmph2.Text = "Vehicle Speed #2"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(79, 19)
        Me.RadioButton23.TabIndex = 12
        Me.RadioButton23.Text = "VR Signal"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Checked = True
        Me.RadioButton24.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(98, 19)
        Me.RadioButton24.TabIndex = 11
        Me.RadioButton24.TabStop = True
        Me.RadioButton24.Text = "Digital Signal"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'CBSpeed2
        '
        Me.CBSpeed2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSpeed2.FormattingEnabled = True
        Me.CBSpeed2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBSpeed2.Location = New System.Drawing.Point(10, 20)
        Me.CBSpeed2.Margin = New System.Windows.Forms.Padding(2)
        Me.CBSpeed2.Name = "CBSpeed2"
        Me.CBSpeed2.Size = New System.Drawing.Size(180, 23)
        Me.CBSpeed2.TabIndex = 6
        '
        'GBoutputRPM
        '
        Me.GBoutputRPM.Controls.Add(Me.RadioButton7)
        Me.GBoutputRPM.Controls.Add(Me.RadioButton8)
        Me.GBoutputRPM.Controls.Add(Me.CBOutputRPM)
        Me.GBoutputRPM.Location = New System.Drawing.Point(10, 260)
        Me.GBoutputRPM.Margin = New System.Windows.Forms.Padding(2)
        Me.GBoutputRPM.Name = "GBoutputRPM"
        Me.GBoutputRPM.Padding = New System.Windows.Forms.Padding(2)
        Me.GBoutputRPM.Size = New System.Drawing.Size(200, 75)
        Me.GBoutputRPM.TabIndex = 13
        Me.GBoutputRPM.TabStop = False
        Me.GBoutputRPM.Text = "Output Shaft RPM"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Enabled = False
        Me.RadioButton7.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(79, 19)
        Me.RadioButton7.TabIndex = 12
        Me.RadioButton7.TabStop = True
        Me.RadioButton7.Text = "VR Signal"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Enabled = False
        Me.RadioButton8.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(98, 19)
        Me.RadioButton8.TabIndex = 11
        Me.RadioButton8.Text = "Digital Signal"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'CBOutputRPM
        '
        Me.CBOutputRPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBOutputRPM.FormattingEnabled = True
        Me.CBOutputRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBOutputRPM.Location = New System.Drawing.Point(10, 20)
        Me.CBOutputRPM.Margin = New System.Windows.Forms.Padding(2)
        Me.CBOutputRPM.Name = "CBOutputRPM"
        Me.CBOutputRPM.Size = New System.Drawing.Size(180, 23)
        Me.CBOutputRPM.TabIndex = 6
        '
        'GBinputRpm
        '
        Me.GBinputRpm.Controls.Add(Me.RadioButton5)
        Me.GBinputRpm.Controls.Add(Me.RadioButton6)
        Me.GBinputRpm.Controls.Add(Me.CBInputRpm)
        Me.GBinputRpm.Location = New System.Drawing.Point(10, 180)
        Me.GBinputRpm.Margin = New System.Windows.Forms.Padding(2)
        Me.GBinputRpm.Name = "GBinputRpm"
        Me.GBinputRpm.Padding = New System.Windows.Forms.Padding(2)
        Me.GBinputRpm.Size = New System.Drawing.Size(200, 75)
        Me.GBinputRpm.TabIndex = 12
        Me.GBinputRpm.TabStop = False
        Me.GBinputRpm.Text = "Input Shaft RPM"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Enabled = False
        Me.RadioButton5.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(79, 19)
        Me.RadioButton5.TabIndex = 12
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "VR Signal"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Enabled = False
        Me.RadioButton6.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(98, 19)
        Me.RadioButton6.TabIndex = 11
        Me.RadioButton6.Text = "Digital Signal"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'CBInputRpm
        '
        Me.CBInputRpm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBInputRpm.FormattingEnabled = True
        Me.CBInputRpm.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBInputRpm.Location = New System.Drawing.Point(10, 20)
        Me.CBInputRpm.Margin = New System.Windows.Forms.Padding(2)
        Me.CBInputRpm.Name = "CBInputRpm"
        Me.CBInputRpm.Size = New System.Drawing.Size(180, 23)
        Me.CBInputRpm.TabIndex = 6
        '
        'GBmph
        '
        Me.GBmph.Controls.Add(Me.RadioButton3)
        Me.GBmph.Controls.Add(Me.RadioButton4)
        Me.GBmph.Controls.Add(Me.CBSpeed)
        Me.GBmph.Location = New System.Drawing.Point(10, 100)
        Me.GBmph.Margin = New System.Windows.Forms.Padding(2)
        Me.GBmph.Name = "GBmph"
        Me.GBmph.Padding = New System.Windows.Forms.Padding(2)
        Me.GBmph.Size = New System.Drawing.Size(200, 75)
        Me.GBmph.TabIndex = 11
        Me.GBmph.TabStop = False
        Me.GBmph.Text = "Vehicle Speed"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Enabled = False
        Me.RadioButton3.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(79, 19)
        Me.RadioButton3.TabIndex = 12
        Me.RadioButton3.Text = "VR Signal"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Checked = True
        Me.RadioButton4.Enabled = False
        Me.RadioButton4.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(98, 19)
        Me.RadioButton4.TabIndex = 11
        Me.RadioButton4.TabStop = True
        Me.RadioButton4.Text = "Digital Signal"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'CBSpeed
        '
        Me.CBSpeed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBSpeed.FormattingEnabled = True
        Me.CBSpeed.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBSpeed.Location = New System.Drawing.Point(10, 20)
        Me.CBSpeed.Margin = New System.Windows.Forms.Padding(2)
        Me.CBSpeed.Name = "CBSpeed"
        Me.CBSpeed.Size = New System.Drawing.Size(180, 23)
        Me.CBSpeed.TabIndex = 6
        '
        'GBrpm
        '
        Me.GBrpm.Controls.Add(Me.RadioButton2)
        Me.GBrpm.Controls.Add(Me.RadioButton1)
        Me.GBrpm.Controls.Add(Me.CBRPM)
        Me.GBrpm.Location = New System.Drawing.Point(10, 20)
        Me.GBrpm.Margin = New System.Windows.Forms.Padding(2)
        Me.GBrpm.Name = "GBrpm"
        Me.GBrpm.Padding = New System.Windows.Forms.Padding(2)
        Me.GBrpm.Size = New System.Drawing.Size(200, 75)
        Me.GBrpm.TabIndex = 10
        Me.GBrpm.TabStop = False
        Me.GBrpm.Text = "Engine RPM"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Enabled = False
        Me.RadioButton2.Location = New System.Drawing.Point(110, 50)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(79, 19)
        Me.RadioButton2.TabIndex = 10
        Me.RadioButton2.Text = "VR Signal"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Enabled = False
        Me.RadioButton1.Location = New System.Drawing.Point(5, 50)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(98, 19)
        Me.RadioButton1.TabIndex = 9
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Digital Signal"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'CBRPM
        '
        Me.CBRPM.BackColor = System.Drawing.SystemColors.Window
        Me.CBRPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CBRPM.FormattingEnabled = True
        Me.CBRPM.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBRPM.Location = New System.Drawing.Point(10, 20)
        Me.CBRPM.Margin = New System.Windows.Forms.Padding(2)
        Me.CBRPM.Name = "CBRPM"
        Me.CBRPM.Size = New System.Drawing.Size(180, 23)
        Me.CBRPM.TabIndex = 6
        '
        'GroupBoxInvertDI
        '
        Me.GroupBoxInvertDI.Controls.Add(Me.PanelDI678910)
        Me.GroupBoxInvertDI.Controls.Add(Me.CheckBox57)
        Me.GroupBoxInvertDI.Controls.Add(Me.CheckBox49)
        Me.GroupBoxInvertDI.Controls.Add(Me.CheckBox50)
        Me.GroupBoxInvertDI.Controls.Add(Me.CheckBox55)
        Me.GroupBoxInvertDI.Controls.Add(Me.CheckBox56)
        Me.GroupBoxInvertDI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInvertDI.Location = New System.Drawing.Point(79, 440)
        Me.GroupBoxInvertDI.Name = "GroupBoxInvertDI"
        Me.GroupBoxInvertDI.Size = New System.Drawing.Size(93, 200)
        Me.GroupBoxInvertDI.TabIndex = 84
        Me.GroupBoxInvertDI.TabStop = False
        Me.GroupBoxInvertDI.Text = "Invert DI's"
        '
        'PanelDI678910
        '
        Me.PanelDI678910.Controls.Add(Me.CheckBox52)
        Me.PanelDI678910.Controls.Add(Me.CheckBox51)
        Me.PanelDI678910.Controls.Add(Me.CheckBox47)
        Me.PanelDI678910.Controls.Add(Me.CheckBox39)
        Me.PanelDI678910.Controls.Add(Me.CheckBox62)
        Me.PanelDI678910.Location = New System.Drawing.Point(3, 106)
        Me.PanelDI678910.Margin = New System.Windows.Forms.Padding(2)
        Me.PanelDI678910.Name = "PanelDI678910"
        Me.PanelDI678910.Size = New System.Drawing.Size(90, 90)
        Me.PanelDI678910.TabIndex = 13
        '
        'CheckBox52
        '
        Me.CheckBox52.AutoSize = True
        Me.CheckBox52.Location = New System.Drawing.Point(4, 73)
        Me.CheckBox52.Name = "CheckBox52"
        Me.CheckBox52.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox52.TabIndex = 12
        Me.CheckBox52.Text = "Invert DI10"
        Me.CheckBox52.UseVisualStyleBackColor = True
        '
        'CheckBox51
        '
        Me.CheckBox51.AutoSize = True
        Me.CheckBox51.Location = New System.Drawing.Point(4, 54)
        Me.CheckBox51.Name = "CheckBox51"
        Me.CheckBox51.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox51.TabIndex = 11
        Me.CheckBox51.Text = "Invert DI9"
        Me.CheckBox51.UseVisualStyleBackColor = True
        '
        'CheckBox47
        '
        Me.CheckBox47.AutoSize = True
        Me.CheckBox47.Location = New System.Drawing.Point(4, 37)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox47.TabIndex = 10
        Me.CheckBox47.Text = "Invert DI8"
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'CheckBox39
        '
        Me.CheckBox39.AutoSize = True
        Me.CheckBox39.Location = New System.Drawing.Point(4, 18)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox39.TabIndex = 9
        Me.CheckBox39.Text = "Invert DI7"
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'CheckBox62
        '
        Me.CheckBox62.AutoSize = True
        Me.CheckBox62.Location = New System.Drawing.Point(4, 0)
        Me.CheckBox62.Name = "CheckBox62"
        Me.CheckBox62.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox62.TabIndex = 8
        Me.CheckBox62.Text = "Invert DI6"
        Me.CheckBox62.UseVisualStyleBackColor = True
        '
        'CheckBox57
        '
        Me.CheckBox57.AutoSize = True
        Me.CheckBox57.Location = New System.Drawing.Point(7, 89)
        Me.CheckBox57.Name = "CheckBox57"
        Me.CheckBox57.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox57.TabIndex = 7
        Me.CheckBox57.Text = "Invert DI5"
        Me.CheckBox57.UseVisualStyleBackColor = True
        '
        'CheckBox49
        '
        Me.CheckBox49.AutoSize = True
        Me.CheckBox49.Location = New System.Drawing.Point(7, 70)
        Me.CheckBox49.Name = "CheckBox49"
        Me.CheckBox49.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox49.TabIndex = 6
        Me.CheckBox49.Text = "Invert DI4"
        Me.CheckBox49.UseVisualStyleBackColor = True
        '
        'CheckBox50
        '
        Me.CheckBox50.AutoSize = True
        Me.CheckBox50.Location = New System.Drawing.Point(7, 52)
        Me.CheckBox50.Name = "CheckBox50"
        Me.CheckBox50.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox50.TabIndex = 5
        Me.CheckBox50.Text = "Invert DI3"
        Me.CheckBox50.UseVisualStyleBackColor = True
        '
        'CheckBox55
        '
        Me.CheckBox55.AutoSize = True
        Me.CheckBox55.Location = New System.Drawing.Point(7, 34)
        Me.CheckBox55.Name = "CheckBox55"
        Me.CheckBox55.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox55.TabIndex = 4
        Me.CheckBox55.Text = "Invert DI2"
        Me.CheckBox55.UseVisualStyleBackColor = True
        '
        'CheckBox56
        '
        Me.CheckBox56.AutoSize = True
        Me.CheckBox56.Location = New System.Drawing.Point(7, 15)
        Me.CheckBox56.Name = "CheckBox56"
        Me.CheckBox56.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox56.TabIndex = 3
        Me.CheckBox56.Text = "Invert DI1"
        Me.CheckBox56.UseVisualStyleBackColor = True
        '
        'TabPageOutput
        '
        Me.TabPageOutput.BackColor = System.Drawing.Color.Transparent
        Me.TabPageOutput.Controls.Add(Me.TabControlOutputs)
        Me.TabPageOutput.Location = New System.Drawing.Point(4, 34)
        Me.TabPageOutput.Name = "TabPageOutput"
        Me.TabPageOutput.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageOutput.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageOutput.TabIndex = 7
        Me.TabPageOutput.Text = "Outputs"
        Me.TabPageOutput.UseVisualStyleBackColor = True
        '
        'TabControlOutputs
        '
        Me.TabControlOutputs.Controls.Add(Me.TabPage5)
        Me.TabControlOutputs.Controls.Add(Me.TabPage6)
        Me.TabControlOutputs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlOutputs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControlOutputs.ItemSize = New System.Drawing.Size(175, 30)
        Me.TabControlOutputs.Location = New System.Drawing.Point(3, 3)
        Me.TabControlOutputs.Multiline = True
        Me.TabControlOutputs.Name = "TabControlOutputs"
        Me.TabControlOutputs.SelectedIndex = 0
        Me.TabControlOutputs.Size = New System.Drawing.Size(1230, 617)
        Me.TabControlOutputs.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.TabControlOutputs.TabIndex = 16
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPage5.Controls.Add(Me.GroupBoxInvertDO)
        Me.TabPage5.Controls.Add(Me.GroupBoxInvertSolX)
        Me.TabPage5.Controls.Add(Me.GbSolMinCurrent)
        Me.TabPage5.Controls.Add(Me.GroupBoxSolNeutral)
        Me.TabPage5.Controls.Add(Me.GroupBoxSolPark)
        Me.TabPage5.Controls.Add(Me.GroupBoxDOx)
        Me.TabPage5.Controls.Add(Me.GroupBoxSOLx)
        Me.TabPage5.Controls.Add(Me.GroupBoxSol1st)
        Me.TabPage5.Controls.Add(Me.GroupBoxSolReverse)
        Me.TabPage5.Controls.Add(Me.GroupBoxSol2nd)
        Me.TabPage5.Controls.Add(Me.GroupBoxSol6th)
        Me.TabPage5.Controls.Add(Me.GroupBoxSol3rd)
        Me.TabPage5.Controls.Add(Me.GroupBoxSol5th)
        Me.TabPage5.Controls.Add(Me.GroupBoxSol4th)
        Me.TabPage5.Location = New System.Drawing.Point(4, 34)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1222, 579)
        Me.TabPage5.TabIndex = 0
        Me.TabPage5.Text = "Output Config"
        '
        'GroupBoxInvertDO
        '
        Me.GroupBoxInvertDO.Controls.Add(Me.CheckBoxInvertDo4)
        Me.GroupBoxInvertDO.Controls.Add(Me.CheckBoxInvertDo3)
        Me.GroupBoxInvertDO.Controls.Add(Me.CheckBoxInvertDO2)
        Me.GroupBoxInvertDO.Controls.Add(Me.CheckBoxInvertDO1)
        Me.GroupBoxInvertDO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInvertDO.Location = New System.Drawing.Point(490, 412)
        Me.GroupBoxInvertDO.Name = "GroupBoxInvertDO"
        Me.GroupBoxInvertDO.Size = New System.Drawing.Size(150, 100)
        Me.GroupBoxInvertDO.TabIndex = 86
        Me.GroupBoxInvertDO.TabStop = False
        Me.GroupBoxInvertDO.Text = "Invert DOx Output"
        '
        'CheckBoxInvertDo4
        '
        Me.CheckBoxInvertDo4.AutoSize = True
        Me.CheckBoxInvertDo4.Location = New System.Drawing.Point(7, 70)
        Me.CheckBoxInvertDo4.Name = "CheckBoxInvertDo4"
        Me.CheckBoxInvertDo4.Size = New System.Drawing.Size(83, 19)
        Me.CheckBoxInvertDo4.TabIndex = 6
        Me.CheckBoxInvertDo4.Text = "Invert DO4"
        Me.CheckBoxInvertDo4.UseVisualStyleBackColor = True
        '
        'CheckBoxInvertDo3
        '
        Me.CheckBoxInvertDo3.AutoSize = True
        Me.CheckBoxInvertDo3.Location = New System.Drawing.Point(7, 52)
        Me.CheckBoxInvertDo3.Name = "CheckBoxInvertDo3"
        Me.CheckBoxInvertDo3.Size = New System.Drawing.Size(83, 19)
        Me.CheckBoxInvertDo3.TabIndex = 5
        Me.CheckBoxInvertDo3.Text = "Invert DO3"
        Me.CheckBoxInvertDo3.UseVisualStyleBackColor = True
        '
        'CheckBoxInvertDO2
        '
        Me.CheckBoxInvertDO2.AutoSize = True
        Me.CheckBoxInvertDO2.Location = New System.Drawing.Point(7, 34)
        Me.CheckBoxInvertDO2.Name = "CheckBoxInvertDO2"
        Me.CheckBoxInvertDO2.Size = New System.Drawing.Size(83, 19)
        Me.CheckBoxInvertDO2.TabIndex = 4
        Me.CheckBoxInvertDO2.Text = "Invert DO2"
        Me.CheckBoxInvertDO2.UseVisualStyleBackColor = True
        '
        'CheckBoxInvertDO1
        '
        Me.CheckBoxInvertDO1.AutoSize = True
        Me.CheckBoxInvertDO1.Location = New System.Drawing.Point(7, 15)
        Me.CheckBoxInvertDO1.Name = "CheckBoxInvertDO1"
        Me.CheckBoxInvertDO1.Size = New System.Drawing.Size(83, 19)
        Me.CheckBoxInvertDO1.TabIndex = 3
        Me.CheckBoxInvertDO1.Text = "Invert DO1"
        Me.CheckBoxInvertDO1.UseVisualStyleBackColor = True
        '
        'GroupBoxInvertSolX
        '
        Me.GroupBoxInvertSolX.Controls.Add(Me.CheckBoxInvertSolD)
        Me.GroupBoxInvertSolX.Controls.Add(Me.CheckBoxInvertSolC)
        Me.GroupBoxInvertSolX.Controls.Add(Me.CheckBoxInvertSolB)
        Me.GroupBoxInvertSolX.Controls.Add(Me.CheckBoxInvertSolA)
        Me.GroupBoxInvertSolX.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBoxInvertSolX.Location = New System.Drawing.Point(333, 412)
        Me.GroupBoxInvertSolX.Name = "GroupBoxInvertSolX"
        Me.GroupBoxInvertSolX.Size = New System.Drawing.Size(150, 100)
        Me.GroupBoxInvertSolX.TabIndex = 119
        Me.GroupBoxInvertSolX.TabStop = False
        Me.GroupBoxInvertSolX.Text = "Invert SOLx Output"
        '
        'CheckBoxInvertSolD
        '
        Me.CheckBoxInvertSolD.AutoSize = True
        Me.CheckBoxInvertSolD.Location = New System.Drawing.Point(7, 70)
        Me.CheckBoxInvertSolD.Name = "CheckBoxInvertSolD"
        Me.CheckBoxInvertSolD.Size = New System.Drawing.Size(95, 19)
        Me.CheckBoxInvertSolD.TabIndex = 6
        Me.CheckBoxInvertSolD.Text = "Invert SOL-D"
        Me.ToolTip1.SetToolTip(Me.CheckBoxInvertSolD, "Invert Solenoid D output when used as a general purpose output function")
        Me.CheckBoxInvertSolD.UseVisualStyleBackColor = True
        '
        'CheckBoxInvertSolC
        '
        Me.CheckBoxInvertSolC.AutoSize = True
        Me.CheckBoxInvertSolC.Location = New System.Drawing.Point(7, 52)
        Me.CheckBoxInvertSolC.Name = "CheckBoxInvertSolC"
        Me.CheckBoxInvertSolC.Size = New System.Drawing.Size(94, 19)
        Me.CheckBoxInvertSolC.TabIndex = 5
        Me.CheckBoxInvertSolC.Text = "Invert SOL-C"
        Me.ToolTip1.SetToolTip(Me.CheckBoxInvertSolC, "Invert Solenoid C output when used as a general purpose output function")
        Me.CheckBoxInvertSolC.UseVisualStyleBackColor = True
        '
        'CheckBoxInvertSolB
        '
        Me.CheckBoxInvertSolB.AutoSize = True
        Me.CheckBoxInvertSolB.Location = New System.Drawing.Point(7, 34)
        Me.CheckBoxInvertSolB.Name = "CheckBoxInvertSolB"
        Me.CheckBoxInvertSolB.Size = New System.Drawing.Size(94, 19)
        Me.CheckBoxInvertSolB.TabIndex = 4
        Me.CheckBoxInvertSolB.Text = "Invert SOL-B"
        Me.ToolTip1.SetToolTip(Me.CheckBoxInvertSolB, "Invert Solenoid B output when used as a general purpose output function")
        Me.CheckBoxInvertSolB.UseVisualStyleBackColor = True
        '
        'CheckBoxInvertSolA
        '
        Me.CheckBoxInvertSolA.AutoSize = True
        Me.CheckBoxInvertSolA.Location = New System.Drawing.Point(7, 17)
    End Sub

End Class
