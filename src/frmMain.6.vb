Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Designer Code"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.CheckBox99.AutoSize = True
        Me.CheckBox99.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox99.Name = "CheckBox99"
        Me.CheckBox99.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox99.TabIndex = 4
        Me.CheckBox99.Text = "Solenoid B"
        Me.CheckBox99.UseVisualStyleBackColor = True
        Me.CheckBox100.AutoSize = True
        Me.CheckBox100.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox100.Name = "CheckBox100"
        Me.CheckBox100.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox100.TabIndex = 3
        Me.CheckBox100.Text = "Solenoid A"
        Me.CheckBox100.UseVisualStyleBackColor = True
        'GroupBox51
        Me.GroupBox51.Controls.Add(Me.Panel27)
        Me.GroupBox51.Controls.Add(Me.CheckBox104)
        Me.GroupBox51.Controls.Add(Me.CheckBox105)
        Me.GroupBox51.Controls.Add(Me.CheckBox106)
        Me.GroupBox51.Controls.Add(Me.CheckBox107)
        Me.GroupBox51.Location = New System.Drawing.Point(170, 23)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox51.TabIndex = 31
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = "Fourth Gear"
        'Panel27
        Me.Panel27.Controls.Add(Me.CheckBox101)
        Me.Panel27.Controls.Add(Me.CheckBox102)
        Me.Panel27.Controls.Add(Me.CheckBox103)
        Me.Panel27.Location = New System.Drawing.Point(3, 76)
        Me.Panel27.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(98, 51)
        Me.Panel27.TabIndex = 19
        'CheckBox101
        Me.CheckBox101.AutoSize = True
        Me.CheckBox101.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox101.Name = "CheckBox101"
        Me.CheckBox101.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox101.TabIndex = 18
        Me.CheckBox101.Text = "Solenoid F"
        Me.CheckBox101.UseVisualStyleBackColor = True
        'CheckBox102
        Me.CheckBox102.AutoSize = True
        Me.CheckBox102.Location = New System.Drawing.Point(8, 2)
        Me.CheckBox102.Name = "CheckBox102"
        Me.CheckBox102.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox102.TabIndex = 17
        Me.CheckBox102.Text = "Solenoid E"
        Me.CheckBox102.UseVisualStyleBackColor = True
        'CheckBox103
        Me.CheckBox103.AutoSize = True
        Me.CheckBox103.Location = New System.Drawing.Point(8, 33)
        Me.CheckBox103.Name = "CheckBox103"
        Me.CheckBox103.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox103.TabIndex = 16
        Me.CheckBox103.Text = "Solenoid G"
        Me.CheckBox103.UseVisualStyleBackColor = True
        'CheckBox104
        Me.CheckBox104.AutoSize = True
        Me.CheckBox104.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox104.Name = "CheckBox104"
        Me.CheckBox104.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox104.TabIndex = 6
        Me.CheckBox104.Text = "Solenoid D"
        Me.CheckBox104.UseVisualStyleBackColor = True
        'CheckBox105
        Me.CheckBox105.AutoSize = True
        Me.CheckBox105.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox105.Name = "CheckBox105"
        Me.CheckBox105.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox105.TabIndex = 5
        Me.CheckBox105.Text = "Solenoid C"
        Me.CheckBox105.UseVisualStyleBackColor = True
        'CheckBox106
        Me.CheckBox106.AutoSize = True
        Me.CheckBox106.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox106.Name = "CheckBox106"
        Me.CheckBox106.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox106.TabIndex = 4
        Me.CheckBox106.Text = "Solenoid B"
        Me.CheckBox106.UseVisualStyleBackColor = True
        'CheckBox107
        Me.CheckBox107.AutoSize = True
        Me.CheckBox107.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox107.Name = "CheckBox107"
        Me.CheckBox107.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox107.TabIndex = 3
        Me.CheckBox107.Text = "Solenoid A"
        Me.CheckBox107.UseVisualStyleBackColor = True
        'GroupBox52
        Me.GroupBox52.Controls.Add(Me.Panel28)
        Me.GroupBox52.Controls.Add(Me.CheckBox111)
        Me.GroupBox52.Controls.Add(Me.CheckBox112)
        Me.GroupBox52.Controls.Add(Me.CheckBox113)
        Me.GroupBox52.Controls.Add(Me.CheckBox114)
        Me.GroupBox52.Location = New System.Drawing.Point(61, 290)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox52.TabIndex = 30
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "Third Gear"
        'Panel28
        Me.Panel28.Controls.Add(Me.CheckBox108)
        Me.Panel28.Controls.Add(Me.CheckBox109)
        Me.Panel28.Controls.Add(Me.CheckBox110)
        Me.Panel28.Location = New System.Drawing.Point(3, 77)
        Me.Panel28.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(94, 50)
        Me.Panel28.TabIndex = 16
        'CheckBox108
        Me.CheckBox108.AutoSize = True
        Me.CheckBox108.Location = New System.Drawing.Point(7, 17)
        Me.CheckBox108.Name = "CheckBox108"
        Me.CheckBox108.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox108.TabIndex = 15
        Me.CheckBox108.Text = "Solenoid F"
        Me.CheckBox108.UseVisualStyleBackColor = True
        'CheckBox109
        Me.CheckBox109.AutoSize = True
        Me.CheckBox109.Location = New System.Drawing.Point(7, 1)
        Me.CheckBox109.Name = "CheckBox109"
        Me.CheckBox109.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox109.TabIndex = 14
        Me.CheckBox109.Text = "Solenoid E"
        Me.CheckBox109.UseVisualStyleBackColor = True
        'CheckBox110
        Me.CheckBox110.AutoSize = True
        Me.CheckBox110.Location = New System.Drawing.Point(7, 32)
        Me.CheckBox110.Name = "CheckBox110"
        Me.CheckBox110.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox110.TabIndex = 13
        Me.CheckBox110.Text = "Solenoid G"
        Me.CheckBox110.UseVisualStyleBackColor = True
        'CheckBox111
        Me.CheckBox111.AutoSize = True
        Me.CheckBox111.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox111.Name = "CheckBox111"
        Me.CheckBox111.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox111.TabIndex = 6
        Me.CheckBox111.Text = "Solenoid D"
        Me.CheckBox111.UseVisualStyleBackColor = True
        'CheckBox112
        Me.CheckBox112.AutoSize = True
        Me.CheckBox112.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox112.Name = "CheckBox112"
        Me.CheckBox112.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox112.TabIndex = 5
        Me.CheckBox112.Text = "Solenoid C"
        Me.CheckBox112.UseVisualStyleBackColor = True
        'CheckBox113
        Me.CheckBox113.AutoSize = True
        Me.CheckBox113.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox113.Name = "CheckBox113"
        Me.CheckBox113.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox113.TabIndex = 4
        Me.CheckBox113.Text = "Solenoid B"
        Me.CheckBox113.UseVisualStyleBackColor = True
        'CheckBox114
        Me.CheckBox114.AutoSize = True
        Me.CheckBox114.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox114.Name = "CheckBox114"
        Me.CheckBox114.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox114.TabIndex = 3
        Me.CheckBox114.Text = "Solenoid A"
        Me.CheckBox114.UseVisualStyleBackColor = True
        'GroupBox53
        Me.GroupBox53.Controls.Add(Me.Panel29)
        Me.GroupBox53.Controls.Add(Me.CheckBox118)
        Me.GroupBox53.Controls.Add(Me.CheckBox119)
        Me.GroupBox53.Controls.Add(Me.CheckBox120)
        Me.GroupBox53.Controls.Add(Me.CheckBox121)
        Me.GroupBox53.Location = New System.Drawing.Point(61, 157)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox53.TabIndex = 29
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "Second Gear"
        'Panel29
        Me.Panel29.Controls.Add(Me.CheckBox115)
        Me.Panel29.Controls.Add(Me.CheckBox116)
        Me.Panel29.Controls.Add(Me.CheckBox117)
        Me.Panel29.Location = New System.Drawing.Point(4, 76)
        Me.Panel29.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(92, 51)
        Me.Panel29.TabIndex = 13
        'CheckBox115
        Me.CheckBox115.AutoSize = True
        Me.CheckBox115.Location = New System.Drawing.Point(6, 19)
        Me.CheckBox115.Name = "CheckBox115"
        Me.CheckBox115.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox115.TabIndex = 12
        Me.CheckBox115.Text = "Solenoid F"
        Me.CheckBox115.UseVisualStyleBackColor = True
        'CheckBox116
        Me.CheckBox116.AutoSize = True
        Me.CheckBox116.Location = New System.Drawing.Point(6, 2)
        Me.CheckBox116.Name = "CheckBox116"
        Me.CheckBox116.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox116.TabIndex = 11
        Me.CheckBox116.Text = "Solenoid E"
        Me.CheckBox116.UseVisualStyleBackColor = True
        'CheckBox117
        Me.CheckBox117.AutoSize = True
        Me.CheckBox117.Location = New System.Drawing.Point(6, 34)
        Me.CheckBox117.Name = "CheckBox117"
        Me.CheckBox117.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox117.TabIndex = 10
        Me.CheckBox117.Text = "Solenoid G"
        Me.CheckBox117.UseVisualStyleBackColor = True
        'CheckBox118
        Me.CheckBox118.AutoSize = True
        Me.CheckBox118.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox118.Name = "CheckBox118"
        Me.CheckBox118.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox118.TabIndex = 6
        Me.CheckBox118.Text = "Solenoid D"
        Me.CheckBox118.UseVisualStyleBackColor = True
        'CheckBox119
        Me.CheckBox119.AutoSize = True
        Me.CheckBox119.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox119.Name = "CheckBox119"
        Me.CheckBox119.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox119.TabIndex = 5
        Me.CheckBox119.Text = "Solenoid C"
        Me.CheckBox119.UseVisualStyleBackColor = True
        'CheckBox120
        Me.CheckBox120.AutoSize = True
        Me.CheckBox120.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox120.Name = "CheckBox120"
        Me.CheckBox120.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox120.TabIndex = 4
        Me.CheckBox120.Text = "Solenoid B"
        Me.CheckBox120.UseVisualStyleBackColor = True
        'CheckBox121
        Me.CheckBox121.AutoSize = True
        Me.CheckBox121.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox121.Name = "CheckBox121"
        Me.CheckBox121.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox121.TabIndex = 3
        Me.CheckBox121.Text = "Solenoid A"
        Me.CheckBox121.UseVisualStyleBackColor = True
        'GroupBox55
        Me.GroupBox55.Controls.Add(Me.Panel30)
        Me.GroupBox55.Controls.Add(Me.CheckBox125)
        Me.GroupBox55.Controls.Add(Me.CheckBox126)
        Me.GroupBox55.Controls.Add(Me.CheckBox127)
        Me.GroupBox55.Controls.Add(Me.CheckBox128)
        Me.GroupBox55.Location = New System.Drawing.Point(61, 23)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Size = New System.Drawing.Size(100, 130)
        Me.GroupBox55.TabIndex = 28
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "First Gear"
        'Panel30
        Me.Panel30.Controls.Add(Me.CheckBox122)
        Me.Panel30.Controls.Add(Me.CheckBox123)
        Me.Panel30.Controls.Add(Me.CheckBox124)
        Me.Panel30.Location = New System.Drawing.Point(3, 76)
        Me.Panel30.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(94, 52)
        Me.Panel30.TabIndex = 10
        'CheckBox122
        Me.CheckBox122.AutoSize = True
        Me.CheckBox122.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox122.Name = "CheckBox122"
        Me.CheckBox122.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox122.TabIndex = 9
        Me.CheckBox122.Text = "Solenoid F"
        Me.CheckBox122.UseVisualStyleBackColor = True
        'CheckBox123
        Me.CheckBox123.AutoSize = True
        Me.CheckBox123.Location = New System.Drawing.Point(8, 2)
        Me.CheckBox123.Name = "CheckBox123"
        Me.CheckBox123.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox123.TabIndex = 8
        Me.CheckBox123.Text = "Solenoid E"
        Me.CheckBox123.UseVisualStyleBackColor = True
        'CheckBox124
        Me.CheckBox124.AutoSize = True
        Me.CheckBox124.Location = New System.Drawing.Point(8, 33)
        Me.CheckBox124.Name = "CheckBox124"
        Me.CheckBox124.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox124.TabIndex = 7
        Me.CheckBox124.Text = "Solenoid G"
        Me.CheckBox124.UseVisualStyleBackColor = True
        'CheckBox125
        Me.CheckBox125.AutoSize = True
        Me.CheckBox125.Location = New System.Drawing.Point(10, 61)
        Me.CheckBox125.Name = "CheckBox125"
        Me.CheckBox125.Size = New System.Drawing.Size(87, 19)
        Me.CheckBox125.TabIndex = 6
        Me.CheckBox125.Text = "Solenoid D"
        Me.CheckBox125.UseVisualStyleBackColor = True
        'CheckBox126
        Me.CheckBox126.AutoSize = True
        Me.CheckBox126.Location = New System.Drawing.Point(10, 45)
        Me.CheckBox126.Name = "CheckBox126"
        Me.CheckBox126.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox126.TabIndex = 5
        Me.CheckBox126.Text = "Solenoid C"
        Me.CheckBox126.UseVisualStyleBackColor = True
        'CheckBox127
        Me.CheckBox127.AutoSize = True
        Me.CheckBox127.Location = New System.Drawing.Point(10, 28)
        Me.CheckBox127.Name = "CheckBox127"
        Me.CheckBox127.Size = New System.Drawing.Size(86, 19)
        Me.CheckBox127.TabIndex = 4
        Me.CheckBox127.Text = "Solenoid B"
        Me.CheckBox127.UseVisualStyleBackColor = True
        'CheckBox128
        Me.CheckBox128.AutoSize = True
        Me.CheckBox128.Location = New System.Drawing.Point(10, 12)
        Me.CheckBox128.Name = "CheckBox128"
        Me.CheckBox128.Size = New System.Drawing.Size(85, 19)
        Me.CheckBox128.TabIndex = 3
        Me.CheckBox128.Text = "Solenoid A"
        Me.CheckBox128.UseVisualStyleBackColor = True
        'TabPage3
        Me.TabPage3.Controls.Add(Me.GroupBox60)
        Me.TabPage3.Location = New System.Drawing.Point(4, 34)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1228, 585)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "I/O Expansion Module"
        Me.TabPage3.UseVisualStyleBackColor = True
        'GroupBox60
        Me.GroupBox60.Controls.Add(Me.Panel31)
        Me.GroupBox60.Controls.Add(Me.Panel32)
        Me.GroupBox60.Controls.Add(Me.Panel33)
        Me.GroupBox60.Controls.Add(Me.Panel34)
        Me.GroupBox60.Controls.Add(Me.Panel35)
        Me.GroupBox60.Controls.Add(Me.Panel36)
        Me.GroupBox60.Controls.Add(Me.Panel41)
        Me.GroupBox60.Controls.Add(Me.Panel42)
        Me.GroupBox60.Location = New System.Drawing.Point(408, 30)
        Me.GroupBox60.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox60.Size = New System.Drawing.Size(127, 385)
        Me.GroupBox60.TabIndex = 109
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = "Digital Inputs"
        'Panel31
        Me.Panel31.Controls.Add(Me.IO1_LED)
        Me.Panel31.Controls.Add(Me.PictureBox30)
        Me.Panel31.Controls.Add(Me.Label359)
        Me.Panel31.Location = New System.Drawing.Point(3, 13)
        Me.Panel31.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(120, 36)
        Me.Panel31.TabIndex = 87
        'IO1_LED
        Me.IO1_LED.Image = CType(resources.GetObject("IO1_LED.Image"), System.Drawing.Image)
        Me.IO1_LED.Location = New System.Drawing.Point(3, 3)
        Me.IO1_LED.Name = "IO1_LED"
        Me.IO1_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO1_LED.TabIndex = 52
        Me.IO1_LED.TabStop = False
        'PictureBox30
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox30.TabIndex = 51
        Me.PictureBox30.TabStop = False
        'Label359
        Me.Label359.AutoSize = True
        Me.Label359.Location = New System.Drawing.Point(40, 10)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(65, 15)
        Me.Label359.TabIndex = 61
        Me.Label359.Text = "DI1 Input"
        'Panel32
        Me.Panel32.Controls.Add(Me.IO2_LED)
        Me.Panel32.Controls.Add(Me.PictureBox32)
        Me.Panel32.Controls.Add(Me.Label360)
        Me.Panel32.Location = New System.Drawing.Point(3, 49)
        Me.Panel32.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(120, 36)
        Me.Panel32.TabIndex = 88
        'IO2_LED
        Me.IO2_LED.Image = CType(resources.GetObject("IO2_LED.Image"), System.Drawing.Image)
        Me.IO2_LED.Location = New System.Drawing.Point(3, 3)
        Me.IO2_LED.Name = "IO2_LED"
        Me.IO2_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO2_LED.TabIndex = 53
        Me.IO2_LED.TabStop = False
        'PictureBox32
        Me.PictureBox32.Image = CType(resources.GetObject("PictureBox32.Image"), System.Drawing.Image)
        Me.PictureBox32.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox32.TabIndex = 57
        Me.PictureBox32.TabStop = False
        'Label360
        Me.Label360.AutoSize = True
        Me.Label360.Location = New System.Drawing.Point(40, 11)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(65, 15)
        Me.Label360.TabIndex = 62
        Me.Label360.Text = "DI2 Input"
        'Panel33
        Me.Panel33.Controls.Add(Me.IO5_LED)
        Me.Panel33.Controls.Add(Me.PictureBox34)
        Me.Panel33.Controls.Add(Me.Label361)
        Me.Panel33.Location = New System.Drawing.Point(3, 156)
        Me.Panel33.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(120, 36)
        Me.Panel33.TabIndex = 89
        'IO5_LED
        Me.IO5_LED.Image = CType(resources.GetObject("IO5_LED.Image"), System.Drawing.Image)
        Me.IO5_LED.Location = New System.Drawing.Point(5, 2)
        Me.IO5_LED.Name = "IO5_LED"
        Me.IO5_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO5_LED.TabIndex = 56
        Me.IO5_LED.TabStop = False
        'PictureBox34
        Me.PictureBox34.Image = CType(resources.GetObject("PictureBox34.Image"), System.Drawing.Image)
        Me.PictureBox34.Location = New System.Drawing.Point(5, 2)
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox34.TabIndex = 60
        Me.PictureBox34.TabStop = False
        'Label361
        Me.Label361.AutoSize = True
        Me.Label361.Location = New System.Drawing.Point(43, 10)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(65, 15)
        Me.Label361.TabIndex = 65
        Me.Label361.Text = "DI5 Input"
        'Panel34
        Me.Panel34.Controls.Add(Me.IO6_LED)
        Me.Panel34.Controls.Add(Me.PictureBox36)
        Me.Panel34.Controls.Add(Me.Label362)
        Me.Panel34.Location = New System.Drawing.Point(3, 192)
        Me.Panel34.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(120, 36)
        Me.Panel34.TabIndex = 90
        'IO6_LED
        Me.IO6_LED.Image = CType(resources.GetObject("IO6_LED.Image"), System.Drawing.Image)
        Me.IO6_LED.Location = New System.Drawing.Point(4, 5)
        Me.IO6_LED.Name = "IO6_LED"
        Me.IO6_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO6_LED.TabIndex = 69
        Me.IO6_LED.TabStop = False
        'PictureBox36
        Me.PictureBox36.Image = CType(resources.GetObject("PictureBox36.Image"), System.Drawing.Image)
        Me.PictureBox36.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox36.TabIndex = 70
        Me.PictureBox36.TabStop = False
        'Label362
        Me.Label362.AutoSize = True
        Me.Label362.Location = New System.Drawing.Point(42, 12)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(65, 15)
        Me.Label362.TabIndex = 71
        Me.Label362.Text = "DI6 Input"
        'Panel35
        Me.Panel35.Controls.Add(Me.IO7_LED)
        Me.Panel35.Controls.Add(Me.PictureBox38)
        Me.Panel35.Controls.Add(Me.Label363)
        Me.Panel35.Location = New System.Drawing.Point(3, 228)
        Me.Panel35.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel35.Name = "Panel35"
        Me.Panel35.Size = New System.Drawing.Size(120, 36)
        Me.Panel35.TabIndex = 91
        'IO7_LED
        Me.IO7_LED.Image = CType(resources.GetObject("IO7_LED.Image"), System.Drawing.Image)
        Me.IO7_LED.Location = New System.Drawing.Point(4, 5)
        Me.IO7_LED.Name = "IO7_LED"
        Me.IO7_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO7_LED.TabIndex = 72
        Me.IO7_LED.TabStop = False
        'PictureBox38
        Me.PictureBox38.Image = CType(resources.GetObject("PictureBox38.Image"), System.Drawing.Image)
        Me.PictureBox38.Location = New System.Drawing.Point(4, 5)
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox38.TabIndex = 75
        Me.PictureBox38.TabStop = False
        'Label363
        Me.Label363.AutoSize = True
        Me.Label363.Location = New System.Drawing.Point(42, 13)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(65, 15)
        Me.Label363.TabIndex = 78
        Me.Label363.Text = "DI7 Input"
        'Panel36
        Me.Panel36.Controls.Add(Me.IO8_LED)
        Me.Panel36.Controls.Add(Me.Label364)
        Me.Panel36.Controls.Add(Me.PictureBox40)
        Me.Panel36.Location = New System.Drawing.Point(3, 263)
        Me.Panel36.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel36.Name = "Panel36"
        Me.Panel36.Size = New System.Drawing.Size(120, 36)
        Me.Panel36.TabIndex = 92
        'IO8_LED
        Me.IO8_LED.Image = CType(resources.GetObject("IO8_LED.Image"), System.Drawing.Image)
        Me.IO8_LED.Location = New System.Drawing.Point(4, 3)
        Me.IO8_LED.Name = "IO8_LED"
        Me.IO8_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO8_LED.TabIndex = 73
        Me.IO8_LED.TabStop = False
        'Label364
        Me.Label364.AutoSize = True
        Me.Label364.Location = New System.Drawing.Point(42, 9)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(65, 15)
        Me.Label364.TabIndex = 79
        Me.Label364.Text = "DI8 Input"
        'PictureBox40
        Me.PictureBox40.Image = CType(resources.GetObject("PictureBox40.Image"), System.Drawing.Image)
        Me.PictureBox40.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox40.TabIndex = 76
        Me.PictureBox40.TabStop = False
        'Panel41
        Me.Panel41.Controls.Add(Me.IO4_LED)
        Me.Panel41.Controls.Add(Me.PictureBox46)
        Me.Panel41.Controls.Add(Me.Label367)
        Me.Panel41.Location = New System.Drawing.Point(3, 120)
        Me.Panel41.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(120, 36)
        Me.Panel41.TabIndex = 95
        'IO4_LED
        Me.IO4_LED.Image = CType(resources.GetObject("IO4_LED.Image"), System.Drawing.Image)
        Me.IO4_LED.Location = New System.Drawing.Point(3, 3)
        Me.IO4_LED.Name = "IO4_LED"
        Me.IO4_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO4_LED.TabIndex = 55
        Me.IO4_LED.TabStop = False
        'PictureBox46
        Me.PictureBox46.Image = CType(resources.GetObject("PictureBox46.Image"), System.Drawing.Image)
        Me.PictureBox46.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox46.TabIndex = 59
        Me.PictureBox46.TabStop = False
        'Label367
        Me.Label367.AutoSize = True
        Me.Label367.Location = New System.Drawing.Point(40, 9)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(65, 15)
        Me.Label367.TabIndex = 64
        Me.Label367.Text = "DI4 Input"
        'Panel42
        Me.Panel42.Controls.Add(Me.IO3_LED)
        Me.Panel42.Controls.Add(Me.PictureBox48)
        Me.Panel42.Controls.Add(Me.Label368)
        Me.Panel42.Location = New System.Drawing.Point(3, 84)
        Me.Panel42.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(120, 36)
        Me.Panel42.TabIndex = 96
        'IO3_LED
        Me.IO3_LED.Image = CType(resources.GetObject("IO3_LED.Image"), System.Drawing.Image)
        Me.IO3_LED.Location = New System.Drawing.Point(4, 3)
        Me.IO3_LED.Name = "IO3_LED"
        Me.IO3_LED.Size = New System.Drawing.Size(31, 29)
        Me.IO3_LED.TabIndex = 54
        Me.IO3_LED.TabStop = False
        'PictureBox48
        Me.PictureBox48.Image = CType(resources.GetObject("PictureBox48.Image"), System.Drawing.Image)
        Me.PictureBox48.Location = New System.Drawing.Point(4, 3)
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox48.TabIndex = 58
        Me.PictureBox48.TabStop = False
        'Label368
        Me.Label368.AutoSize = True
        Me.Label368.Location = New System.Drawing.Point(42, 11)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(65, 15)
        Me.Label368.TabIndex = 63
        Me.Label368.Text = "DI3 Input"
        'TabPage7
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.DATA)
        Me.TabPage7.Controls.Add(Me.LabelInput)
        Me.TabPage7.Controls.Add(Me.Label18)
        Me.TabPage7.Controls.Add(Me.ProgressBar3)
        Me.TabPage7.Controls.Add(Me.LabelSlip)
        Me.TabPage7.Controls.Add(Me.ProgressBar0)
        Me.TabPage7.Controls.Add(Me.Label10)
        Me.TabPage7.Controls.Add(Me.LabelRPM2)
        Me.TabPage7.Controls.Add(Me.LabelVolts)
        Me.TabPage7.Controls.Add(Me.Label7)
        Me.TabPage7.Controls.Add(Me.ProgressBar1)
        Me.TabPage7.Controls.Add(Me.Label6)
        Me.TabPage7.Location = New System.Drawing.Point(4, 34)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1236, 623)
        Me.TabPage7.TabIndex = 16
        Me.TabPage7.Text = "TabPage7"
        'DATA
        Me.DATA.Controls.Add(Me.GroupBox1)
        Me.DATA.Controls.Add(Me.rtbReceived)
        Me.DATA.Controls.Add(Me.RichTextBox6)
        Me.DATA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATA.Location = New System.Drawing.Point(373, 160)
        Me.DATA.Margin = New System.Windows.Forms.Padding(2)
        Me.DATA.Name = "DATA"
        Me.DATA.Padding = New System.Windows.Forms.Padding(2)
        Me.DATA.Size = New System.Drawing.Size(752, 152)
        Me.DATA.TabIndex = 110
        Me.DATA.TabStop = False
        Me.DATA.Text = "Received Data"
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.CheckBox7)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.btnSend)
        Me.GroupBox1.Controls.Add(Me.txtTransmit)
        Me.GroupBox1.Location = New System.Drawing.Point(310, 13)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(273, 86)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuration"
        'CheckBox7
        Me.CheckBox7.AutoSize = True
        Me.CheckBox7.Location = New System.Drawing.Point(25, 65)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(74, 19)
        Me.CheckBox7.TabIndex = 3
        Me.CheckBox7.Text = "Checked"
        Me.CheckBox7.UseVisualStyleBackColor = True
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 45)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(59, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Out DATA"
        'btnSend
        Me.btnSend.Location = New System.Drawing.Point(194, 42)
        Me.btnSend.Margin = New System.Windows.Forms.Padding(2)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(70, 22)
        Me.btnSend.TabIndex = 1
        Me.btnSend.Text = "Send"
        Me.btnSend.UseVisualStyleBackColor = True
        'txtTransmit
        Me.txtTransmit.Location = New System.Drawing.Point(70, 42)
        Me.txtTransmit.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTransmit.Name = "txtTransmit"
        Me.txtTransmit.Size = New System.Drawing.Size(110, 21)
        Me.txtTransmit.TabIndex = 0
        'rtbReceived
        Me.rtbReceived.Location = New System.Drawing.Point(4, 17)
        Me.rtbReceived.Margin = New System.Windows.Forms.Padding(2)
        Me.rtbReceived.Name = "rtbReceived"
        Me.rtbReceived.Size = New System.Drawing.Size(302, 275)
        Me.rtbReceived.TabIndex = 0
        Me.rtbReceived.Text = ""
        'RichTextBox6
        Me.RichTextBox6.Location = New System.Drawing.Point(320, 100)
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.Size = New System.Drawing.Size(189, 39)
        Me.RichTextBox6.TabIndex = 99
        Me.RichTextBox6.Text = ""
        'LabelInput
        Me.LabelInput.AutoSize = True
        Me.LabelInput.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelInput.Location = New System.Drawing.Point(215, 287)
        Me.LabelInput.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelInput.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LabelInput.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabelInput.Name = "LabelInput"
        Me.LabelInput.Size = New System.Drawing.Size(100, 15)
        Me.LabelInput.TabIndex = 109
        Me.LabelInput.Text = "0 RPM"
        Me.LabelInput.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(40, 287)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(173, 15)
        Me.Label18.TabIndex = 108
        Me.Label18.Text = "Transmission Input Shaft RPM"
        'ProgressBar3
        Me.ProgressBar3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar3.Location = New System.Drawing.Point(42, 304)
        Me.ProgressBar3.Maximum = 13000
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(270, 24)
        Me.ProgressBar3.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar3.TabIndex = 107
        'LabelSlip
        Me.LabelSlip.AutoSize = True
        Me.LabelSlip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSlip.Location = New System.Drawing.Point(215, 148)
        Me.LabelSlip.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LabelSlip.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabelSlip.Name = "LabelSlip"
        Me.LabelSlip.Size = New System.Drawing.Size(100, 15)
        Me.LabelSlip.TabIndex = 106
        Me.LabelSlip.Text = "0%"
        Me.LabelSlip.TextAlign = System.Drawing.ContentAlignment.TopRight
        'ProgressBar0
        Me.ProgressBar0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar0.Location = New System.Drawing.Point(42, 165)
        Me.ProgressBar0.Maximum = 1000
        Me.ProgressBar0.Name = "ProgressBar0"
        Me.ProgressBar0.Size = New System.Drawing.Size(270, 24)
        Me.ProgressBar0.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar0.TabIndex = 105
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(40, 148)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(137, 15)
        Me.Label10.TabIndex = 104
        Me.Label10.Text = "Converter Slip (0-100%)"
        'LabelRPM2
        Me.LabelRPM2.AutoSize = True
        Me.LabelRPM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelRPM2.Location = New System.Drawing.Point(212, 245)
        Me.LabelRPM2.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LabelRPM2.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabelRPM2.Name = "LabelRPM2"
        Me.LabelRPM2.Size = New System.Drawing.Size(100, 15)
        Me.LabelRPM2.TabIndex = 103
        Me.LabelRPM2.Text = "0 RPM"
        Me.LabelRPM2.TextAlign = System.Drawing.ContentAlignment.TopRight
        'LabelVolts
        Me.LabelVolts.AutoSize = True
        Me.LabelVolts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelVolts.Location = New System.Drawing.Point(212, 198)
        Me.LabelVolts.MaximumSize = New System.Drawing.Size(100, 0)
        Me.LabelVolts.MinimumSize = New System.Drawing.Size(100, 0)
        Me.LabelVolts.Name = "LabelVolts"
        Me.LabelVolts.Size = New System.Drawing.Size(100, 15)
        Me.LabelVolts.TabIndex = 102
        Me.LabelVolts.Text = "0.50VDC"
        Me.LabelVolts.TextAlign = System.Drawing.ContentAlignment.TopRight
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(40, 245)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(138, 15)
        Me.Label7.TabIndex = 100
        Me.Label7.Text = "Engine Crankshaft RPM"
        'ProgressBar1
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(42, 215)
        Me.ProgressBar1.Maximum = 500
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(270, 24)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 101
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 198)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(140, 15)
        Me.Label6.TabIndex = 99
        Me.Label6.Text = "Output Voltage (0-5VDC)"
        'Panel12
        Me.Panel12.Controls.Add(Me.TextBox5)
        Me.Panel12.Controls.Add(Me.TextBox6)
        Me.Panel12.Controls.Add(Me.TextBox7)
        Me.Panel12.Controls.Add(Me.TextBox8)
        Me.Panel12.Controls.Add(Me.TextBox9)
        Me.Panel12.Controls.Add(Me.TextBox10)
        Me.Panel12.Controls.Add(Me.Label65)
        Me.Panel12.Controls.Add(Me.TextBox12)
        Me.Panel12.Controls.Add(Me.TextBox13)
        Me.Panel12.Controls.Add(Me.Label66)
        Me.Panel12.Location = New System.Drawing.Point(32, 412)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(590, 26)
        Me.Panel12.TabIndex = 100
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(469, 5)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(43, 20)
        Me.TextBox5.TabIndex = 82
        'TextBox6
        Me.TextBox6.Location = New System.Drawing.Point(413, 5)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(43, 20)
        Me.TextBox6.TabIndex = 76
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(163, 4)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(43, 20)
        Me.TextBox7.TabIndex = 68
        'TextBox8
        Me.TextBox8.Location = New System.Drawing.Point(109, 4)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(43, 20)
        Me.TextBox8.TabIndex = 67
        'TextBox9
        Me.TextBox9.Location = New System.Drawing.Point(218, 4)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(43, 20)
        Me.TextBox9.TabIndex = 53
        'TextBox10
        Me.TextBox10.Location = New System.Drawing.Point(55, 4)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(43, 20)
        Me.TextBox10.TabIndex = 51
        'Label65
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(14, 6)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 13)
        Me.Label65.TabIndex = 50
        Me.Label65.Text = "6-5 ="
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(527, 4)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(43, 20)
        Me.TextBox12.TabIndex = 49
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(356, 5)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(43, 20)
        Me.TextBox13.TabIndex = 48
        'Label66
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(315, 6)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(31, 13)
        Me.Label66.TabIndex = 46
        Me.Label66.Text = "5-6 ="
        'Panel13
        Me.Panel13.Controls.Add(Me.TextBox14)
        Me.Panel13.Controls.Add(Me.TextBox16)
        Me.Panel13.Controls.Add(Me.TextBox17)
        Me.Panel13.Controls.Add(Me.TextBox18)
        Me.Panel13.Controls.Add(Me.TextBox19)
        Me.Panel13.Controls.Add(Me.TextBox21)
        Me.Panel13.Controls.Add(Me.Label67)
        Me.Panel13.Controls.Add(Me.TextBox22)
        Me.Panel13.Controls.Add(Me.TextBox23)
        Me.Panel13.Controls.Add(Me.Label117)
        Me.Panel13.Location = New System.Drawing.Point(34, 390)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(588, 28)
        Me.Panel13.TabIndex = 99
        'TextBox14
        Me.TextBox14.Location = New System.Drawing.Point(467, 3)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(43, 20)
        Me.TextBox14.TabIndex = 81
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(411, 3)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(43, 20)
        Me.TextBox16.TabIndex = 75
        'TextBox17
        Me.TextBox17.Location = New System.Drawing.Point(161, 2)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(43, 20)
        Me.TextBox17.TabIndex = 69
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(216, 2)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(43, 20)
        Me.TextBox18.TabIndex = 45
        'TextBox19
        Me.TextBox19.Location = New System.Drawing.Point(107, 2)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(43, 20)
        Me.TextBox19.TabIndex = 65
        'TextBox21
        Me.TextBox21.Location = New System.Drawing.Point(53, 2)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(43, 20)
        Me.TextBox21.TabIndex = 43
        'Label67
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(12, 4)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(31, 13)
        Me.Label67.TabIndex = 42
        Me.Label67.Text = "5-4 ="
        'TextBox22
        Me.TextBox22.Location = New System.Drawing.Point(525, 2)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(43, 20)
        Me.TextBox22.TabIndex = 41
        'TextBox23
        Me.TextBox23.Location = New System.Drawing.Point(354, 3)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(43, 20)
        Me.TextBox23.TabIndex = 40
        'Label117
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(313, 3)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(31, 13)
        Me.Label117.TabIndex = 38
        Me.Label117.Text = "4-5 ="
        'Label118
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(717, 249)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(62, 13)
        Me.Label118.TabIndex = 98
        Me.Label118.Text = "TCU Active"
        'PictureBox9
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(736, 267)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox9.TabIndex = 97
        Me.PictureBox9.TabStop = False
        'PictureBox10
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(735, 267)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox10.TabIndex = 96
        Me.PictureBox10.TabStop = False
        'CheckBox10
        Me.CheckBox10.AutoSize = True
        Me.CheckBox10.Location = New System.Drawing.Point(635, 395)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(119, 17)
        Me.CheckBox10.TabIndex = 95
        Me.CheckBox10.Text = "Adaptive Map Type"
        Me.CheckBox10.UseVisualStyleBackColor = True
        'CheckBox34
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.Location = New System.Drawing.Point(635, 372)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox34.TabIndex = 94
        Me.CheckBox34.Text = "Enable TCU Shifter"
        Me.CheckBox34.UseVisualStyleBackColor = True
        'Label123
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(732, 188)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(28, 13)
        Me.Label123.TabIndex = 93
        Me.Label123.Text = "TPS"
        'TextBox24
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(709, 203)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(80, 38)
        Me.TextBox24.TabIndex = 92
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox24.WordWrap = False
        'Label124
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(732, 135)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(31, 13)
        Me.Label124.TabIndex = 91
        Me.Label124.Text = "RPM"
        'CheckBox35
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.Location = New System.Drawing.Point(635, 417)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(110, 17)
        Me.CheckBox35.TabIndex = 85
        Me.CheckBox35.Text = "Real Time Pointer"
        Me.CheckBox35.UseVisualStyleBackColor = True
        'Label133
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(732, 79)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(31, 13)
        Me.Label133.TabIndex = 90
        Me.Label133.Text = "MPH"
        'Label134
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(727, 22)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(37, 13)
        Me.Label134.TabIndex = 89
        Me.Label134.Text = "GEAR"
        'TextBox25
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(709, 150)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(80, 35)
        Me.TextBox25.TabIndex = 88
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox25.WordWrap = False
        'TextBox26
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(709, 94)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(80, 38)
        Me.TextBox26.TabIndex = 87
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox26.WordWrap = False
        'TextBox27
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(709, 38)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(80, 38)
        Me.TextBox27.TabIndex = 86
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox27.WordWrap = False
        'TextBox28
        Me.TextBox28.Location = New System.Drawing.Point(501, 369)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(43, 20)
        Me.TextBox28.TabIndex = 79
        'Label135
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(507, 301)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(27, 13)
        Me.Label135.TabIndex = 80
        Me.Label135.Text = "65%"
        'TextBox29
        Me.TextBox29.Location = New System.Drawing.Point(501, 345)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(43, 20)
        Me.TextBox29.TabIndex = 78
        'TextBox30
        Me.TextBox30.Location = New System.Drawing.Point(501, 320)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(43, 20)
        Me.TextBox30.TabIndex = 77
        'TextBox31
        Me.TextBox31.Location = New System.Drawing.Point(445, 369)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(43, 20)
        Me.TextBox31.TabIndex = 73
        'Label136
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(451, 301)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(27, 13)
        Me.Label136.TabIndex = 74
        Me.Label136.Text = "35%"
        'TextBox32
        Me.TextBox32.Location = New System.Drawing.Point(445, 345)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(43, 20)
        Me.TextBox32.TabIndex = 72
        'TextBox33
        Me.TextBox33.Location = New System.Drawing.Point(445, 320)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(43, 20)
        Me.TextBox33.TabIndex = 71
        'TextBox34
        Me.TextBox34.Location = New System.Drawing.Point(559, 368)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(43, 20)
        Me.TextBox34.TabIndex = 20
        'TextBox35
        Me.TextBox35.Location = New System.Drawing.Point(250, 368)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(43, 20)
        Me.TextBox35.TabIndex = 37
        'TextBox36
        Me.TextBox36.Location = New System.Drawing.Point(388, 369)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(43, 20)
        Me.TextBox36.TabIndex = 17
        'TextBox37
        Me.TextBox37.Location = New System.Drawing.Point(195, 344)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(43, 20)
        Me.TextBox37.TabIndex = 67
        'Label137
        Me.Label137.AutoSize = True
        Me.Label137.Location = New System.Drawing.Point(347, 369)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(31, 13)
        Me.Label137.TabIndex = 11
        Me.Label137.Text = "3-4 ="
        'TextBox38
        Me.TextBox38.Location = New System.Drawing.Point(87, 368)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(43, 20)
        Me.TextBox38.TabIndex = 30
        'Label138
        Me.Label138.AutoSize = True
        Me.Label138.Location = New System.Drawing.Point(202, 301)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(27, 13)
        Me.Label138.TabIndex = 65
        Me.Label138.Text = "65%"
        'TextBox39
        Me.TextBox39.Location = New System.Drawing.Point(195, 368)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(43, 20)
        Me.TextBox39.TabIndex = 70
        'TextBox40
        Me.TextBox40.Location = New System.Drawing.Point(195, 320)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(43, 20)
        Me.TextBox40.TabIndex = 66
        'Label139
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(46, 371)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(31, 13)
        Me.Label139.TabIndex = 27
        Me.Label139.Text = "4-3 ="
        'TextBox41
        Me.TextBox41.Location = New System.Drawing.Point(141, 368)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(43, 20)
        Me.TextBox41.TabIndex = 69
        'Label140
        Me.Label140.AutoSize = True
        Me.Label140.Location = New System.Drawing.Point(149, 301)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(27, 13)
        Me.Label140.TabIndex = 59
        Me.Label140.Text = "35%"
        'TextBox42
        Me.TextBox42.Location = New System.Drawing.Point(141, 344)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(43, 20)
        Me.TextBox42.TabIndex = 64
        'TextBox43
        Me.TextBox43.Location = New System.Drawing.Point(141, 320)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(43, 20)
        Me.TextBox43.TabIndex = 63
        'Panel14
        Me.Panel14.BackColor = System.Drawing.Color.Lime
        Me.Panel14.ForeColor = System.Drawing.Color.Transparent
        Me.Panel14.Location = New System.Drawing.Point(574, 160)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(5, 5)
        Me.Panel14.TabIndex = 55
        'GroupBox56
        Me.GroupBox56.Controls.Add(Me.Label141)
        Me.GroupBox56.Controls.Add(Me.PictureBox11)
        Me.GroupBox56.Controls.Add(Me.PictureBox12)
        Me.GroupBox56.Controls.Add(Me.RadioButton54)
        Me.GroupBox56.Controls.Add(Me.RadioButton74)
        Me.GroupBox56.Location = New System.Drawing.Point(629, 302)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Size = New System.Drawing.Size(157, 64)
        Me.GroupBox56.TabIndex = 54
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "Map Type"
        'Label141
        Me.Label141.AutoSize = True
        Me.Label141.Location = New System.Drawing.Point(119, 17)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(51, 13)
        Me.Label141.TabIndex = 99
        Me.Label141.Text = "Label141"
        'PictureBox11
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(122, 32)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox11.TabIndex = 98
        Me.PictureBox11.TabStop = False
        'PictureBox12
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(122, 32)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox12.TabIndex = 97
        Me.PictureBox12.TabStop = False
        'RadioButton54
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(6, 39)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(74, 17)
        Me.RadioButton54.TabIndex = 6
        Me.RadioButton54.Text = "Sport Map"
        Me.RadioButton54.UseVisualStyleBackColor = True
        'RadioButton74
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Checked = True
        Me.RadioButton74.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(93, 17)
        Me.RadioButton74.TabIndex = 5
        Me.RadioButton74.TabStop = True
        Me.RadioButton74.Text = "Economy Map"
        Me.RadioButton74.UseVisualStyleBackColor = True
        'TextBox44
        Me.TextBox44.Location = New System.Drawing.Point(250, 344)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(43, 20)
        Me.TextBox44.TabIndex = 36
        'TextBox45
        Me.TextBox45.Location = New System.Drawing.Point(250, 320)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(43, 20)
        Me.TextBox45.TabIndex = 35
        'Label142
        Me.Label142.AutoSize = True
        Me.Label142.Location = New System.Drawing.Point(256, 301)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(27, 13)
        Me.Label142.TabIndex = 31
        Me.Label142.Text = "95%"
        'TextBox46
        Me.TextBox46.Location = New System.Drawing.Point(87, 344)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(43, 20)
        Me.TextBox46.TabIndex = 29
        'TextBox47
        Me.TextBox47.Location = New System.Drawing.Point(87, 320)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(43, 20)
        Me.TextBox47.TabIndex = 28
        'Label143
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(46, 349)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(31, 13)
        Me.Label143.TabIndex = 26
        Me.Label143.Text = "3-2 ="
        'Label144
        Me.Label144.AutoSize = True
        Me.Label144.Location = New System.Drawing.Point(46, 323)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(31, 13)
        Me.Label144.TabIndex = 25
        Me.Label144.Text = "2-1 ="
        'Label145
        Me.Label145.AutoSize = True
        Me.Label145.Location = New System.Drawing.Point(98, 301)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(21, 13)
        Me.Label145.TabIndex = 24
        Me.Label145.Text = "5%"
        'Label146
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(564, 301)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(27, 13)
        Me.Label146.TabIndex = 23
        Me.Label146.Text = "95%"
        'Label147
        Me.Label147.AutoSize = True
        Me.Label147.Location = New System.Drawing.Point(401, 301)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(21, 13)
        Me.Label147.TabIndex = 22
        Me.Label147.Text = "5%"
        'Label148
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Black
        Me.Label148.Location = New System.Drawing.Point(767, 3)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(19, 20)
        Me.Label148.TabIndex = 21
        Me.Label148.Text = "?"
    End Sub

#End Region

End Class
