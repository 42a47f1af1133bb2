Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim ChartArea2 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend2 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series2 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series3 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Dim Series4 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.GroupBoxPeriod.Name = "GroupBoxPeriod"
        Me.GroupBoxPeriod.Size = New System.Drawing.Size(115, 432)
        Me.GroupBoxPeriod.TabIndex = 88
        Me.GroupBoxPeriod.TabStop = False
        Me.GroupBoxPeriod.Text = "Period"
        Me.RichTextBox2.Location = New System.Drawing.Point(9, 20)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(100, 406)
        Me.RichTextBox2.TabIndex = 93
        Me.RichTextBox2.Text = ""
        Me.ReceivedRTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivedRTB.Location = New System.Drawing.Point(21, 102)
        Me.ReceivedRTB.Name = "ReceivedRTB"
        Me.ReceivedRTB.Size = New System.Drawing.Size(914, 80)
        Me.ReceivedRTB.TabIndex = 81
        Me.ReceivedRTB.Text = ""
        Me.ButtonPLAY.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonPLAY.Location = New System.Drawing.Point(879, 50)
        Me.ButtonPLAY.Name = "ButtonPLAY"
        Me.ButtonPLAY.Size = New System.Drawing.Size(98, 22)
        Me.ButtonPLAY.TabIndex = 78
        Me.ButtonPLAY.Text = "PLAY"
        Me.ButtonPLAY.UseVisualStyleBackColor = True
        Me.ButtonREQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonREQ.Location = New System.Drawing.Point(879, 20)
        Me.ButtonREQ.Name = "ButtonREQ"
        Me.ButtonREQ.Size = New System.Drawing.Size(98, 22)
        Me.ButtonREQ.TabIndex = 80
        Me.ButtonREQ.Text = "REQUEST"
        Me.ButtonREQ.UseVisualStyleBackColor = True
        Me.ButtonFRM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonFRM.Location = New System.Drawing.Point(775, 20)
        Me.ButtonFRM.Name = "ButtonFRM"
        Me.ButtonFRM.Size = New System.Drawing.Size(98, 23)
        Me.ButtonFRM.TabIndex = 77
        Me.ButtonFRM.Text = "FIRMWARE"
        Me.ButtonFRM.UseVisualStyleBackColor = True
        Me.ButtonCONN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonCONN.Location = New System.Drawing.Point(775, 75)
        Me.ButtonCONN.Name = "ButtonCONN"
        Me.ButtonCONN.Size = New System.Drawing.Size(98, 22)
        Me.ButtonCONN.TabIndex = 79
        Me.ButtonCONN.Text = "CONN"
        Me.ButtonCONN.UseVisualStyleBackColor = True
        Me.BTN_RESET.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTN_RESET.Location = New System.Drawing.Point(775, 47)
        Me.BTN_RESET.Name = "BTN_RESET"
        Me.BTN_RESET.Size = New System.Drawing.Size(98, 22)
        Me.BTN_RESET.TabIndex = 76
        Me.BTN_RESET.Text = "RESET"
        Me.BTN_RESET.UseVisualStyleBackColor = True
        Me.TabPageLog.Controls.Add(Me.Chart1)
        Me.TabPageLog.Controls.Add(Me.Panel38)
        Me.TabPageLog.Location = New System.Drawing.Point(4, 34)
        Me.TabPageLog.Name = "TabPageLog"
        Me.TabPageLog.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageLog.TabIndex = 14
        Me.TabPageLog.Text = "Log"
        Me.TabPageLog.UseVisualStyleBackColor = True
        Me.Chart1.BorderlineWidth = 0
        ChartArea2.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea2)
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Legend2.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend2)
        Me.Chart1.Location = New System.Drawing.Point(0, 0)
        Me.Chart1.Name = "Chart1"
        Me.Chart1.Padding = New System.Windows.Forms.Padding(0, 0, 0, 75)
        Me.Chart1.Palette = System.Windows.Forms.DataVisualization.Charting.ChartColorPalette.Bright
        Series1.ChartArea = "ChartArea1"
        Series1.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series1.CustomProperties = "IsXAxisQuantitative=True"
        Series1.Legend = "Legend1"
        Series1.Name = "RPM"
        Series2.ChartArea = "ChartArea1"
        Series2.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series2.Legend = "Legend1"
        Series2.Name = "MPH"
        Series2.ShadowColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Series3.ChartArea = "ChartArea1"
        Series3.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series3.Legend = "Legend1"
        Series3.Name = "TPS"
        Series4.ChartArea = "ChartArea1"
        Series4.ChartType = System.Windows.Forms.DataVisualization.Charting.SeriesChartType.Line
        Series4.Legend = "Legend1"
        Series4.Name = "AI2"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Series.Add(Series2)
        Me.Chart1.Series.Add(Series3)
        Me.Chart1.Series.Add(Series4)
        Me.Chart1.Size = New System.Drawing.Size(1236, 548)
        Me.Chart1.TabIndex = 0
        Me.Chart1.Text = "Chart1"
        Me.Panel38.Controls.Add(Me.Button9)
        Me.Panel38.Controls.Add(Me.Button3)
        Me.Panel38.Controls.Add(Me.Button1)
        Me.Panel38.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel38.Location = New System.Drawing.Point(0, 548)
        Me.Panel38.MaximumSize = New System.Drawing.Size(0, 75)
        Me.Panel38.Name = "Panel38"
        Me.Panel38.Size = New System.Drawing.Size(1236, 75)
        Me.Panel38.TabIndex = 2
        Me.Button9.Location = New System.Drawing.Point(866, 40)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(270, 46)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 1
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(103, 42)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.TabPageIOs.BackColor = System.Drawing.SystemColors.Control
        Me.TabPageIOs.Controls.Add(Me.TabControl2)
        Me.TabPageIOs.Location = New System.Drawing.Point(4, 34)
        Me.TabPageIOs.Name = "TabPageIOs"
        Me.TabPageIOs.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageIOs.TabIndex = 15
        Me.TabPageIOs.Text = "I/O's"
        Me.TabControl2.Controls.Add(Me.TabPage1)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Controls.Add(Me.TabPage4)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.ItemSize = New System.Drawing.Size(175, 30)
        Me.TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1236, 623)
        Me.TabControl2.TabIndex = 19
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.Controls.Add(Me.Label100)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.GroupBox13)
        Me.TabPage1.Controls.Add(Me.GroupBox20)
        Me.TabPage1.Controls.Add(Me.GroupBox15)
        Me.TabPage1.Controls.Add(Me.GroupBox16)
        Me.TabPage1.Controls.Add(Me.GroupBox21)
        Me.TabPage1.Controls.Add(Me.GroupBox17)
        Me.TabPage1.Controls.Add(Me.GroupBox22)
        Me.TabPage1.Controls.Add(Me.GroupBox24)
        Me.TabPage1.Controls.Add(Me.GroupBox25)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Resource Assignment"
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(667, 146)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(66, 15)
        Me.Label100.TabIndex = 17
        Me.Label100.Text = "EXP I/O #1"
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(667, 121)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 15)
        Me.Label68.TabIndex = 16
        Me.Label68.Text = "Expansion I/O #1"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(667, 83)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(87, 15)
        Me.Label48.TabIndex = 15
        Me.Label48.Text = "Expansion DI1"
        Me.GroupBox13.Controls.Add(Me.ComboBox2)
        Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(412, 193)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox13.TabIndex = 13
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Analog Input 4"
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox2.TabIndex = 6
        Me.GroupBox20.Controls.Add(Me.ComboBox6)
        Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox20.Location = New System.Drawing.Point(214, 260)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox20.TabIndex = 14
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Digital Input 10"
        Me.ComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox6.TabIndex = 6
        Me.GroupBox15.Controls.Add(Me.ComboBox3)
        Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox15.Location = New System.Drawing.Point(399, 138)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox15.TabIndex = 12
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Analog Input 3"
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox3.TabIndex = 6
        Me.GroupBox16.Controls.Add(Me.ComboBox4)
        Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(393, 81)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox16.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox16.TabIndex = 11
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Range Sensor"
        Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox4.TabIndex = 6
        Me.GroupBox21.Controls.Add(Me.ComboBox7)
        Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox21.Location = New System.Drawing.Point(211, 193)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox21.TabIndex = 13
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Digital Input 9"
        Me.ComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox7.TabIndex = 6
        Me.GroupBox17.Controls.Add(Me.ComboBox5)
        Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox17.Location = New System.Drawing.Point(396, 23)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(134, 43)
        Me.GroupBox17.TabIndex = 10
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Throttle Position Sensor"
        Me.ComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox5.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox5.TabIndex = 6
        Me.GroupBox22.Controls.Add(Me.ComboBox8)
        Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox22.Location = New System.Drawing.Point(208, 141)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox22.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox22.TabIndex = 12
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Digital Input 8"
        Me.ComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox8.TabIndex = 6
        Me.GroupBox24.Controls.Add(Me.ComboBox9)
        Me.GroupBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox24.Location = New System.Drawing.Point(205, 83)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox24.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox24.TabIndex = 11
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Digital Input 7"
        Me.ComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox9.TabIndex = 6
        Me.GroupBox25.Controls.Add(Me.ComboBox10)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(208, 23)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox25.Size = New System.Drawing.Size(134, 43)
        Me.GroupBox25.TabIndex = 10
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Digital Input 6"
        Me.ComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox10.FormattingEnabled = True
        Me.ComboBox10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox10.Location = New System.Drawing.Point(3, 13)
        Me.ComboBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox10.TabIndex = 6
        Me.TabPage2.Controls.Add(Me.GroupBox32)
        Me.TabPage2.Location = New System.Drawing.Point(4, 34)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "RAW Input Configuration"
        Me.TabPage2.UseVisualStyleBackColor = True
        Me.GroupBox32.Controls.Add(Me.Panel23)
        Me.GroupBox32.Controls.Add(Me.CheckBox20)
        Me.GroupBox32.Controls.Add(Me.CheckBox21)
        Me.GroupBox32.Controls.Add(Me.CheckBox24)
        Me.GroupBox32.Controls.Add(Me.CheckBox25)
        Me.GroupBox32.Controls.Add(Me.CheckBox28)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(844, 6)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(93, 200)
        Me.GroupBox32.TabIndex = 85
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Invert DI's"
        Me.Panel23.Controls.Add(Me.CheckBox1)
        Me.Panel23.Controls.Add(Me.CheckBox8)
        Me.Panel23.Controls.Add(Me.CheckBox12)
        Me.Panel23.Controls.Add(Me.CheckBox13)
        Me.Panel23.Controls.Add(Me.CheckBox19)
        Me.Panel23.Location = New System.Drawing.Point(3, 106)
        Me.Panel23.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(90, 90)
        Me.Panel23.TabIndex = 13
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(4, 73)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(84, 19)
        Me.CheckBox1.TabIndex = 12
        Me.CheckBox1.Text = "Invert DI10"
        Me.CheckBox1.UseVisualStyleBackColor = True
        Me.CheckBox8.AutoSize = True
        Me.CheckBox8.Location = New System.Drawing.Point(4, 54)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox8.TabIndex = 11
        Me.CheckBox8.Text = "Invert DI9"
        Me.CheckBox8.UseVisualStyleBackColor = True
        Me.CheckBox12.AutoSize = True
        Me.CheckBox12.Location = New System.Drawing.Point(4, 37)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox12.TabIndex = 10
        Me.CheckBox12.Text = "Invert DI8"
        Me.CheckBox12.UseVisualStyleBackColor = True
        Me.CheckBox13.AutoSize = True
        Me.CheckBox13.Location = New System.Drawing.Point(4, 18)
        Me.CheckBox13.Name = "CheckBox13"
        Me.CheckBox13.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox13.TabIndex = 9
        Me.CheckBox13.Text = "Invert DI7"
        Me.CheckBox13.UseVisualStyleBackColor = True
        Me.CheckBox19.AutoSize = True
        Me.CheckBox19.Location = New System.Drawing.Point(4, 0)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox19.TabIndex = 8
        Me.CheckBox19.Text = "Invert DI6"
        Me.CheckBox19.UseVisualStyleBackColor = True
        Me.CheckBox20.AutoSize = True
        Me.CheckBox20.Location = New System.Drawing.Point(7, 89)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox20.TabIndex = 7
        Me.CheckBox20.Text = "Invert DI5"
        Me.CheckBox20.UseVisualStyleBackColor = True
        Me.CheckBox21.AutoSize = True
        Me.CheckBox21.Location = New System.Drawing.Point(7, 70)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox21.TabIndex = 6
        Me.CheckBox21.Text = "Invert DI4"
        Me.CheckBox21.UseVisualStyleBackColor = True
        Me.CheckBox24.AutoSize = True
        Me.CheckBox24.Location = New System.Drawing.Point(7, 52)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox24.TabIndex = 5
        Me.CheckBox24.Text = "Invert DI3"
        Me.CheckBox24.UseVisualStyleBackColor = True
        Me.CheckBox25.AutoSize = True
        Me.CheckBox25.Location = New System.Drawing.Point(7, 34)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox25.TabIndex = 4
        Me.CheckBox25.Text = "Invert DI2"
        Me.CheckBox25.UseVisualStyleBackColor = True
        Me.CheckBox28.AutoSize = True
        Me.CheckBox28.Location = New System.Drawing.Point(7, 15)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(77, 19)
        Me.CheckBox28.TabIndex = 3
        Me.CheckBox28.Text = "Invert DI1"
        Me.CheckBox28.UseVisualStyleBackColor = True
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox37)
        Me.TabPage4.Controls.Add(Me.GroupBox47)
        Me.TabPage4.Controls.Add(Me.GroupBox48)
        Me.TabPage4.Controls.Add(Me.GroupBox49)
        Me.TabPage4.Controls.Add(Me.GroupBox50)
        Me.TabPage4.Controls.Add(Me.GroupBox51)
        Me.TabPage4.Controls.Add(Me.GroupBox52)
        Me.TabPage4.Controls.Add(Me.GroupBox53)
        Me.TabPage4.Controls.Add(Me.GroupBox55)
        Me.TabPage4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage4.Location = New System.Drawing.Point(4, 34)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "RAW Output Configuration"
        Me.TabPage4.UseVisualStyleBackColor = True
        Me.GroupBox11.Controls.Add(Me.TextBox1)
        Me.GroupBox11.Controls.Add(Me.Label307)
        Me.GroupBox11.Controls.Add(Me.Label308)
        Me.GroupBox11.Controls.Add(Me.TextBox2)
        Me.GroupBox11.Controls.Add(Me.Label309)
        Me.GroupBox11.Controls.Add(Me.TextBox3)
        Me.GroupBox11.Controls.Add(Me.Label310)
        Me.GroupBox11.Controls.Add(Me.Label311)
        Me.GroupBox11.Controls.Add(Me.TextBox4)
        Me.GroupBox11.Location = New System.Drawing.Point(608, 129)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(266, 100)
        Me.GroupBox11.TabIndex = 38
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "DO1 PWM Control"
        Me.TextBox1.Location = New System.Drawing.Point(60, 59)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.WordWrap = False
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(135, 62)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(42, 15)
        Me.Label307.TabIndex = 9
        Me.Label307.Text = "Freq ="
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.Location = New System.Drawing.Point(26, 83)
        Me.Label308.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(188, 13)
        Me.Label308.TabIndex = 8
        Me.Label308.Text = "Use 100% duty cycle for on/off control"
        Me.TextBox2.Location = New System.Drawing.Point(183, 59)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(60, 21)
        Me.TextBox2.TabIndex = 7
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.WordWrap = False
        Me.Label309.AutoSize = True
        Me.Label309.Location = New System.Drawing.Point(4, 63)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(50, 15)
        Me.Label309.TabIndex = 6
        Me.Label309.Text = "Dither ="
        Me.TextBox3.Location = New System.Drawing.Point(183, 36)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(60, 21)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.WordWrap = False
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(26, 38)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(133, 15)
        Me.Label310.TabIndex = 4
        Me.Label310.Text = "Solenoid D duty cycle ="
        Me.Label311.AutoSize = True
        Me.Label311.Location = New System.Drawing.Point(27, 17)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(137, 15)
        Me.Label311.TabIndex = 2
        Me.Label311.Text = "Solenoid D frequency = "
        Me.TextBox4.Location = New System.Drawing.Point(183, 13)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(60, 21)
        Me.TextBox4.TabIndex = 1
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.WordWrap = False
        Me.GroupBox12.Controls.Add(Me.GroupBox18)
        Me.GroupBox12.Controls.Add(Me.GroupBox26)
        Me.GroupBox12.Controls.Add(Me.GroupBox33)
        Me.GroupBox12.Controls.Add(Me.GroupBox34)
        Me.GroupBox12.Controls.Add(Me.GroupBox35)
        Me.GroupBox12.Location = New System.Drawing.Point(435, 23)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox12.Size = New System.Drawing.Size(147, 397)
        Me.GroupBox12.TabIndex = 37
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "DOx Config"
        Me.GroupBox18.Controls.Add(Me.CheckBox29)
        Me.GroupBox18.Controls.Add(Me.CheckBox37)
        Me.GroupBox18.Controls.Add(Me.CheckBox38)
        Me.GroupBox18.Controls.Add(Me.CheckBox40)
        Me.GroupBox18.Location = New System.Drawing.Point(26, 206)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(93, 92)
        Me.GroupBox18.TabIndex = 86
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Invert DO's"
        Me.CheckBox29.AutoSize = True
        Me.CheckBox29.Location = New System.Drawing.Point(7, 70)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(83, 19)
        Me.CheckBox29.TabIndex = 6
        Me.CheckBox29.Text = "Invert DO4"
        Me.CheckBox29.UseVisualStyleBackColor = True
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.Location = New System.Drawing.Point(7, 52)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(83, 19)
        Me.CheckBox37.TabIndex = 5
        Me.CheckBox37.Text = "Invert DO3"
        Me.CheckBox37.UseVisualStyleBackColor = True
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Location = New System.Drawing.Point(7, 34)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(83, 19)
        Me.CheckBox38.TabIndex = 4
        Me.CheckBox38.Text = "Invert DO2"
        Me.CheckBox38.UseVisualStyleBackColor = True
        Me.CheckBox40.AutoSize = True
        Me.CheckBox40.Location = New System.Drawing.Point(7, 15)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(83, 19)
        Me.CheckBox40.TabIndex = 3
        Me.CheckBox40.Text = "Invert DO1"
        Me.CheckBox40.UseVisualStyleBackColor = True
        Me.GroupBox26.Controls.Add(Me.ComboBox16)
        Me.GroupBox26.Location = New System.Drawing.Point(7, 148)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox26.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox26.TabIndex = 13
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "DO4 Type"
        Me.ComboBox16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"Shift Solenoid", "Lockup Solenoid", "PCS Solenoid", "Digital Output 3", "Digital Output 4"})
        Me.ComboBox16.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox16.TabIndex = 6
        Me.GroupBox33.Controls.Add(Me.ComboBox17)
        Me.GroupBox33.Location = New System.Drawing.Point(7, 104)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox33.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox33.TabIndex = 12
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "DO3 Type"
        Me.ComboBox17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"Shift Solenoid", "Lockup Solenoid", "PCS Solenoid", "Digital Output 3", "Digital Output 4", "NONE"})
        Me.ComboBox17.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox17.TabIndex = 6
        Me.GroupBox34.Controls.Add(Me.ComboBox18)
        Me.GroupBox34.Location = New System.Drawing.Point(7, 60)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox34.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox34.TabIndex = 11
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "DO2 Type"
        Me.ComboBox18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"Overdrive Off", "Economy / Sport", "Auto / Manual", "Torque Reduction", "Windowed #1", "Windowed #2", "Stallup Mode", "None"})
        Me.ComboBox18.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox18.TabIndex = 6
        Me.GroupBox35.Controls.Add(Me.ComboBox19)
        Me.GroupBox35.Location = New System.Drawing.Point(7, 15)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox35.Size = New System.Drawing.Size(134, 43)
        Me.GroupBox35.TabIndex = 10
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "DO1 Type"
        Me.ComboBox19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox19.FormattingEnabled = True
        Me.ComboBox19.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox19.Items.AddRange(New Object() {"Overdrive Off", "Enonomy / Sport", "Auto / Manual", "Torque Reduction", "Windowed #1", "Windowed #2", "Stallup Mode", "None"})
        Me.ComboBox19.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox19.TabIndex = 6
        Me.GroupBox37.Controls.Add(Me.GroupBox38)
        Me.GroupBox37.Controls.Add(Me.GroupBox39)
        Me.GroupBox37.Controls.Add(Me.GroupBox40)
        Me.GroupBox37.Controls.Add(Me.GroupBox41)
        Me.GroupBox37.Controls.Add(Me.GroupBox42)
        Me.GroupBox37.Controls.Add(Me.GroupBox44)
        Me.GroupBox37.Controls.Add(Me.GroupBox45)
        Me.GroupBox37.Location = New System.Drawing.Point(283, 23)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox37.Size = New System.Drawing.Size(147, 397)
        Me.GroupBox37.TabIndex = 36
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "SOLx Config"
        Me.GroupBox38.Controls.Add(Me.ComboBox20)
        Me.GroupBox38.Location = New System.Drawing.Point(7, 280)
        Me.GroupBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox38.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox38.TabIndex = 16
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Solenoid G"
        Me.ComboBox20.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox20.FormattingEnabled = True
        Me.ComboBox20.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox20.TabIndex = 6
        Me.GroupBox39.Controls.Add(Me.ComboBox21)
        Me.GroupBox39.Location = New System.Drawing.Point(7, 236)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox39.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox39.TabIndex = 15
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "Solenoid F"
        Me.ComboBox21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox21.FormattingEnabled = True
        Me.ComboBox21.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox21.Name = "ComboBox21"
        Me.ComboBox21.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox21.TabIndex = 6
        Me.GroupBox40.Controls.Add(Me.ComboBox22)
        Me.GroupBox40.Location = New System.Drawing.Point(7, 193)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox40.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox40.TabIndex = 14
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "Solenoid E"
        Me.ComboBox22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox22.FormattingEnabled = True
        Me.ComboBox22.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox22.Name = "ComboBox22"
        Me.ComboBox22.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox22.TabIndex = 6
        Me.GroupBox41.Controls.Add(Me.ComboBox23)
        Me.GroupBox41.Location = New System.Drawing.Point(7, 148)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox41.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox41.TabIndex = 13
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Solenoid D"
        Me.ComboBox23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox23.FormattingEnabled = True
        Me.ComboBox23.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox23.Name = "ComboBox23"
        Me.ComboBox23.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox23.TabIndex = 6
        Me.GroupBox42.Controls.Add(Me.ComboBox24)
        Me.GroupBox42.Location = New System.Drawing.Point(7, 104)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox42.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox42.TabIndex = 12
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "Solenoid C"
        Me.ComboBox24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox24.FormattingEnabled = True
        Me.ComboBox24.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox24.Name = "ComboBox24"
        Me.ComboBox24.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox24.TabIndex = 6
        Me.GroupBox44.Controls.Add(Me.ComboBox25)
        Me.GroupBox44.Location = New System.Drawing.Point(7, 60)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox44.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox44.TabIndex = 11
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "Solenoid B"
        Me.ComboBox25.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox25.FormattingEnabled = True
        Me.ComboBox25.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox25.Name = "ComboBox25"
        Me.ComboBox25.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox25.TabIndex = 6
        Me.GroupBox45.Controls.Add(Me.ComboBox26)
        Me.GroupBox45.Location = New System.Drawing.Point(7, 15)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox45.Size = New System.Drawing.Size(134, 43)
        Me.GroupBox45.TabIndex = 10
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "Solenoid A"
        Me.ComboBox26.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox26.FormattingEnabled = True
        Me.ComboBox26.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ComboBox26.Location = New System.Drawing.Point(3, 17)
        Me.ComboBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox26.Name = "ComboBox26"
        Me.ComboBox26.Size = New System.Drawing.Size(128, 23)
        Me.ComboBox26.TabIndex = 6
        Me.GroupBox47.Controls.Add(Me.TextBox20)
        Me.GroupBox47.Controls.Add(Me.Label312)
        Me.GroupBox47.Controls.Add(Me.Label313)
        Me.GroupBox47.Controls.Add(Me.TextBox74)
        Me.GroupBox47.Controls.Add(Me.Label314)
        Me.GroupBox47.Controls.Add(Me.TextBox75)
        Me.GroupBox47.Controls.Add(Me.Label315)
        Me.GroupBox47.Controls.Add(Me.Label316)
        Me.GroupBox47.Controls.Add(Me.TextBox76)
        Me.GroupBox47.Location = New System.Drawing.Point(608, 23)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(266, 100)
        Me.GroupBox47.TabIndex = 35
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "SOL D PWM Control"
        Me.TextBox20.Location = New System.Drawing.Point(60, 60)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(60, 21)
        Me.TextBox20.TabIndex = 10
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox20.WordWrap = False
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(135, 63)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(42, 15)
        Me.Label312.TabIndex = 9
        Me.Label312.Text = "Freq ="
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label313.Location = New System.Drawing.Point(26, 84)
        Me.Label313.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(188, 13)
        Me.Label313.TabIndex = 8
        Me.Label313.Text = "Use 100% duty cycle for on/off control"
        Me.TextBox74.Location = New System.Drawing.Point(183, 59)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(60, 21)
        Me.TextBox74.TabIndex = 7
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox74.WordWrap = False
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(4, 63)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(50, 15)
        Me.Label314.TabIndex = 6
        Me.Label314.Text = "Dither ="
        Me.TextBox75.Location = New System.Drawing.Point(183, 36)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(60, 21)
        Me.TextBox75.TabIndex = 5
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox75.WordWrap = False
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(26, 38)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(133, 15)
        Me.Label315.TabIndex = 4
        Me.Label315.Text = "Solenoid D duty cycle ="
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(27, 17)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(137, 15)
        Me.Label316.TabIndex = 2
        Me.Label316.Text = "Solenoid D frequency = "
        Me.TextBox76.Location = New System.Drawing.Point(183, 13)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(60, 21)
        Me.TextBox76.TabIndex = 1
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox76.WordWrap = False
        Me.GroupBox48.Controls.Add(Me.Panel24)
        Me.GroupBox48.Controls.Add(Me.CheckBox83)
        Me.GroupBox48.Controls.Add(Me.CheckBox84)
        Me.GroupBox48.Controls.Add(Me.CheckBox85)
        Me.GroupBox48.Controls.Add(Me.CheckBox86)
        Me.GroupBox48.Location = New System.Drawing.Point(781, 291)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox48.TabIndex = 34
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "Reverse Gear"
        Me.Panel24.Controls.Add(Me.CheckBox41)
        Me.Panel24.Controls.Add(Me.CheckBox58)
        Me.Panel24.Controls.Add(Me.CheckBox59)
        Me.Panel24.Location = New System.Drawing.Point(3, 76)
        Me.Panel24.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(95, 51)
        Me.Panel24.TabIndex = 19
        Me.CheckBox41.AutoSize = True
        Me.CheckBox41.Location = New System.Drawing.Point(8, 16)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox41.TabIndex = 18
        Me.CheckBox41.Text = "Solenoid F"
        Me.CheckBox41.UseVisualStyleBackColor = True
        Me.CheckBox58.AutoSize = True
        Me.CheckBox58.Location = New System.Drawing.Point(8, 0)
        Me.CheckBox58.Name = "CheckBox58"
        Me.CheckBox58.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox58.TabIndex = 17
        Me.CheckBox58.Text = "Solenoid E"
        Me.CheckBox58.UseVisualStyleBackColor = True
        Me.CheckBox59.AutoSize = True
        Me.CheckBox59.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox59.Name = "CheckBox59"
        Me.CheckBox59.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox59.TabIndex = 16
        Me.CheckBox59.Text = "Solenoid G"
        Me.CheckBox59.UseVisualStyleBackColor = True
        Me.CheckBox83.AutoSize = True
        Me.CheckBox83.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox83.Name = "CheckBox83"
        Me.CheckBox83.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox83.TabIndex = 6
        Me.CheckBox83.Text = "Solenoid D"
        Me.CheckBox83.UseVisualStyleBackColor = True
        Me.CheckBox84.AutoSize = True
        Me.CheckBox84.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox84.Name = "CheckBox84"
        Me.CheckBox84.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox84.TabIndex = 5
        Me.CheckBox84.Text = "Solenoid C"
        Me.CheckBox84.UseVisualStyleBackColor = True
        Me.CheckBox85.AutoSize = True
        Me.CheckBox85.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox85.Name = "CheckBox85"
        Me.CheckBox85.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox85.TabIndex = 4
        Me.CheckBox85.Text = "Solenoid B"
        Me.CheckBox85.UseVisualStyleBackColor = True
        Me.CheckBox86.AutoSize = True
        Me.CheckBox86.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox86.Name = "CheckBox86"
        Me.CheckBox86.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox86.TabIndex = 3
        Me.CheckBox86.Text = "Solenoid A"
        Me.CheckBox86.UseVisualStyleBackColor = True
        Me.GroupBox49.Controls.Add(Me.Panel25)
        Me.GroupBox49.Controls.Add(Me.CheckBox90)
        Me.GroupBox49.Controls.Add(Me.CheckBox91)
        Me.GroupBox49.Controls.Add(Me.CheckBox92)
        Me.GroupBox49.Controls.Add(Me.CheckBox93)
        Me.GroupBox49.Location = New System.Drawing.Point(170, 290)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox49.TabIndex = 33
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "Sixth Gear"
        Me.Panel25.Controls.Add(Me.CheckBox87)
        Me.Panel25.Controls.Add(Me.CheckBox88)
        Me.Panel25.Controls.Add(Me.CheckBox89)
        Me.Panel25.Location = New System.Drawing.Point(3, 77)
        Me.Panel25.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(98, 52)
        Me.Panel25.TabIndex = 19
        Me.CheckBox87.AutoSize = True
        Me.CheckBox87.Location = New System.Drawing.Point(8, 17)
        Me.CheckBox87.Name = "CheckBox87"
        Me.CheckBox87.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox87.TabIndex = 18
        Me.CheckBox87.Text = "Solenoid F"
        Me.CheckBox87.UseVisualStyleBackColor = True
        Me.CheckBox88.AutoSize = True
        Me.CheckBox88.Location = New System.Drawing.Point(8, 1)
        Me.CheckBox88.Name = "CheckBox88"
        Me.CheckBox88.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox88.TabIndex = 17
        Me.CheckBox88.Text = "Solenoid E"
        Me.CheckBox88.UseVisualStyleBackColor = True
        Me.CheckBox89.AutoSize = True
        Me.CheckBox89.Location = New System.Drawing.Point(8, 32)
        Me.CheckBox89.Name = "CheckBox89"
        Me.CheckBox89.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox89.TabIndex = 16
        Me.CheckBox89.Text = "Solenoid G"
        Me.CheckBox89.UseVisualStyleBackColor = True
        Me.CheckBox90.AutoSize = True
        Me.CheckBox90.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox90.Name = "CheckBox90"
        Me.CheckBox90.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox90.TabIndex = 6
        Me.CheckBox90.Text = "Solenoid D"
        Me.CheckBox90.UseVisualStyleBackColor = True
        Me.CheckBox91.AutoSize = True
        Me.CheckBox91.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox91.Name = "CheckBox91"
        Me.CheckBox91.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox91.TabIndex = 5
        Me.CheckBox91.Text = "Solenoid C"
        Me.CheckBox91.UseVisualStyleBackColor = True
        Me.CheckBox92.AutoSize = True
        Me.CheckBox92.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox92.Name = "CheckBox92"
        Me.CheckBox92.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox92.TabIndex = 4
        Me.CheckBox92.Text = "Solenoid B"
        Me.CheckBox92.UseVisualStyleBackColor = True
        Me.CheckBox93.AutoSize = True
        Me.CheckBox93.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox93.Name = "CheckBox93"
        Me.CheckBox93.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox93.TabIndex = 3
        Me.CheckBox93.Text = "Solenoid A"
        Me.CheckBox93.UseVisualStyleBackColor = True
        Me.GroupBox50.Controls.Add(Me.Panel26)
        Me.GroupBox50.Controls.Add(Me.CheckBox97)
        Me.GroupBox50.Controls.Add(Me.CheckBox98)
        Me.GroupBox50.Controls.Add(Me.CheckBox99)
        Me.GroupBox50.Controls.Add(Me.CheckBox100)
        Me.GroupBox50.Location = New System.Drawing.Point(170, 157)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox50.TabIndex = 32
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "Fifth Gear"
        Me.Panel26.Controls.Add(Me.CheckBox94)
        Me.Panel26.Controls.Add(Me.CheckBox95)
        Me.Panel26.Controls.Add(Me.CheckBox96)
        Me.Panel26.Location = New System.Drawing.Point(3, 76)
        Me.Panel26.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(96, 50)
        Me.Panel26.TabIndex = 19
        Me.CheckBox94.AutoSize = True
        Me.CheckBox94.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox94.Name = "CheckBox94"
        Me.CheckBox94.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox94.TabIndex = 18
        Me.CheckBox94.Text = "Solenoid F"
        Me.CheckBox94.UseVisualStyleBackColor = True
        Me.CheckBox95.AutoSize = True
        Me.CheckBox95.Location = New System.Drawing.Point(8, 2)
        Me.CheckBox95.Name = "CheckBox95"
        Me.CheckBox95.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox95.TabIndex = 17
        Me.CheckBox95.Text = "Solenoid E"
        Me.CheckBox95.UseVisualStyleBackColor = True
        Me.CheckBox96.AutoSize = True
        Me.CheckBox96.Location = New System.Drawing.Point(8, 33)
        Me.CheckBox96.Name = "CheckBox96"
        Me.CheckBox96.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox96.TabIndex = 16
        Me.CheckBox96.Text = "Solenoid G"
        Me.CheckBox96.UseVisualStyleBackColor = True
        Me.CheckBox97.AutoSize = True
        Me.CheckBox97.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox97.Name = "CheckBox97"
        Me.CheckBox97.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox97.TabIndex = 6
        Me.CheckBox97.Text = "Solenoid D"
        Me.CheckBox97.UseVisualStyleBackColor = True
        Me.CheckBox98.AutoSize = True
        Me.CheckBox98.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox98.Name = "CheckBox98"
        Me.CheckBox98.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox98.TabIndex = 5
        Me.CheckBox98.Text = "Solenoid C"
        Me.CheckBox98.UseVisualStyleBackColor = True
    End Sub

End Class
