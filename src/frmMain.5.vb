Imports System.Windows.Forms
Imports System.Drawing
Imports System.Media
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.TBShiftMapE13.Name = "TBShiftMapE13"
        Me.TBShiftMapE13.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE13.TabIndex = 133
        Me.TBShiftMapE13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Location = New System.Drawing.Point(534, 447)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(64, 22)
        Me.Label89.TabIndex = 46
        Me.Label89.Text = "5 -> 6 ="
        '
        'TBShiftMapE15
        '
        Me.TBShiftMapE15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE15.Location = New System.Drawing.Point(749, 423)
        Me.TBShiftMapE15.MaxLength = 3
        Me.TBShiftMapE15.Name = "TBShiftMapE15"
        Me.TBShiftMapE15.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE15.TabIndex = 135
        Me.TBShiftMapE15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE12
        '
        Me.TBShiftMapE12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE12.Location = New System.Drawing.Point(599, 423)
        Me.TBShiftMapE12.MaxLength = 3
        Me.TBShiftMapE12.Name = "TBShiftMapE12"
        Me.TBShiftMapE12.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE12.TabIndex = 132
        Me.TBShiftMapE12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE9
        '
        Me.TBShiftMapE9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE9.Location = New System.Drawing.Point(649, 400)
        Me.TBShiftMapE9.MaxLength = 3
        Me.TBShiftMapE9.Name = "TBShiftMapE9"
        Me.TBShiftMapE9.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE9.TabIndex = 129
        Me.TBShiftMapE9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(534, 424)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(64, 22)
        Me.Label85.TabIndex = 38
        Me.Label85.Text = "4 -> 5 ="
        '
        'TextBoxAdaptive3
        '
        Me.TextBoxAdaptive3.BackColor = System.Drawing.Color.Black
        Me.TextBoxAdaptive3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxAdaptive3.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxAdaptive3.Location = New System.Drawing.Point(870, 255)
        Me.TextBoxAdaptive3.Name = "TextBoxAdaptive3"
        Me.TextBoxAdaptive3.ReadOnly = True
        Me.TextBoxAdaptive3.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxAdaptive3.TabIndex = 200
        Me.TextBoxAdaptive3.TabStop = False
        Me.TextBoxAdaptive3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxAdaptive3.WordWrap = False
        '
        'TBShiftMapE11
        '
        Me.TBShiftMapE11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE11.Location = New System.Drawing.Point(749, 400)
        Me.TBShiftMapE11.MaxLength = 3
        Me.TBShiftMapE11.Name = "TBShiftMapE11"
        Me.TBShiftMapE11.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE11.TabIndex = 131
        Me.TBShiftMapE11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE8
        '
        Me.TBShiftMapE8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE8.Location = New System.Drawing.Point(599, 400)
        Me.TBShiftMapE8.MaxLength = 3
        Me.TBShiftMapE8.Name = "TBShiftMapE8"
        Me.TBShiftMapE8.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE8.TabIndex = 128
        Me.TBShiftMapE8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED18
        '
        Me.TBShiftMapED18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED18.Location = New System.Drawing.Point(287, 446)
        Me.TBShiftMapED18.MaxLength = 3
        Me.TBShiftMapED18.Name = "TBShiftMapED18"
        Me.TBShiftMapED18.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED18.TabIndex = 118
        Me.TBShiftMapED18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(534, 401)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(64, 22)
        Me.Label44.TabIndex = 11
        Me.Label44.Text = "3 -> 4 ="
        '
        'TBShiftMapED14
        '
        Me.TBShiftMapED14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED14.Location = New System.Drawing.Point(287, 423)
        Me.TBShiftMapED14.MaxLength = 3
        Me.TBShiftMapED14.Name = "TBShiftMapED14"
        Me.TBShiftMapED14.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED14.TabIndex = 114
        Me.TBShiftMapED14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED17
        '
        Me.TBShiftMapED17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED17.Location = New System.Drawing.Point(237, 446)
        Me.TBShiftMapED17.MaxLength = 3
        Me.TBShiftMapED17.Name = "TBShiftMapED17"
        Me.TBShiftMapED17.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED17.TabIndex = 117
        Me.TBShiftMapED17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED19
        '
        Me.TBShiftMapED19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED19.Location = New System.Drawing.Point(337, 446)
        Me.TBShiftMapED19.MaxLength = 3
        Me.TBShiftMapED19.Name = "TBShiftMapED19"
        Me.TBShiftMapED19.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED19.TabIndex = 119
        Me.TBShiftMapED19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED15
        '
        Me.TBShiftMapED15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED15.Location = New System.Drawing.Point(337, 423)
        Me.TBShiftMapED15.MaxLength = 3
        Me.TBShiftMapED15.Name = "TBShiftMapED15"
        Me.TBShiftMapED15.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED15.TabIndex = 115
        Me.TBShiftMapED15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED16
        '
        Me.TBShiftMapED16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED16.Location = New System.Drawing.Point(187, 446)
        Me.TBShiftMapED16.MaxLength = 3
        Me.TBShiftMapED16.Name = "TBShiftMapED16"
        Me.TBShiftMapED16.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED16.TabIndex = 116
        Me.TBShiftMapED16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Location = New System.Drawing.Point(122, 447)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(64, 22)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = "6 -> 5 ="
        '
        'TBShiftMapED11
        '
        Me.TBShiftMapED11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED11.Location = New System.Drawing.Point(337, 400)
        Me.TBShiftMapED11.MaxLength = 3
        Me.TBShiftMapED11.Name = "TBShiftMapED11"
        Me.TBShiftMapED11.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED11.TabIndex = 111
        Me.TBShiftMapED11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED13
        '
        Me.TBShiftMapED13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED13.Location = New System.Drawing.Point(237, 423)
        Me.TBShiftMapED13.MaxLength = 3
        Me.TBShiftMapED13.Name = "TBShiftMapED13"
        Me.TBShiftMapED13.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED13.TabIndex = 113
        Me.TBShiftMapED13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED12
        '
        Me.TBShiftMapED12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED12.Location = New System.Drawing.Point(187, 423)
        Me.TBShiftMapED12.MaxLength = 3
        Me.TBShiftMapED12.Name = "TBShiftMapED12"
        Me.TBShiftMapED12.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED12.TabIndex = 112
        Me.TBShiftMapED12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Location = New System.Drawing.Point(122, 424)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(64, 22)
        Me.Label83.TabIndex = 42
        Me.Label83.Text = "5 -> 4 ="
        '
        'TextBoxTPS3
        '
        Me.TextBoxTPS3.BackColor = System.Drawing.Color.Black
        Me.TextBoxTPS3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTPS3.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxTPS3.Location = New System.Drawing.Point(870, 200)
        Me.TextBoxTPS3.Name = "TextBoxTPS3"
        Me.TextBoxTPS3.ReadOnly = True
        Me.TextBoxTPS3.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxTPS3.TabIndex = 92
        Me.TextBoxTPS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxTPS3.WordWrap = False
        '
        'TBShiftMapED8
        '
        Me.TBShiftMapED8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED8.Location = New System.Drawing.Point(187, 400)
        Me.TBShiftMapED8.MaxLength = 3
        Me.TBShiftMapED8.Name = "TBShiftMapED8"
        Me.TBShiftMapED8.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED8.TabIndex = 108
        Me.TBShiftMapED8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED10
        '
        Me.TBShiftMapED10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED10.Location = New System.Drawing.Point(287, 400)
        Me.TBShiftMapED10.MaxLength = 3
        Me.TBShiftMapED10.Name = "TBShiftMapED10"
        Me.TBShiftMapED10.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED10.TabIndex = 110
        Me.TBShiftMapED10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(122, 401)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(64, 22)
        Me.Label77.TabIndex = 27
        Me.Label77.Text = "4 -> 3 ="
        '
        'TextBoxRPM3
        '
        Me.TextBoxRPM3.BackColor = System.Drawing.Color.Black
        Me.TextBoxRPM3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxRPM3.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxRPM3.Location = New System.Drawing.Point(870, 147)
        Me.TextBoxRPM3.Name = "TextBoxRPM3"
        Me.TextBoxRPM3.ReadOnly = True
        Me.TextBoxRPM3.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxRPM3.TabIndex = 88
        Me.TextBoxRPM3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxRPM3.WordWrap = False
        '
        'TBShiftMapED9
        '
        Me.TBShiftMapED9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED9.Location = New System.Drawing.Point(237, 400)
        Me.TBShiftMapED9.MaxLength = 3
        Me.TBShiftMapED9.Name = "TBShiftMapED9"
        Me.TBShiftMapED9.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED9.TabIndex = 109
        Me.TBShiftMapED9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBoxMPH3
        '
        Me.TextBoxMPH3.BackColor = System.Drawing.Color.Black
        Me.TextBoxMPH3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxMPH3.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxMPH3.Location = New System.Drawing.Point(870, 91)
        Me.TextBoxMPH3.Name = "TextBoxMPH3"
        Me.TextBoxMPH3.ReadOnly = True
        Me.TextBoxMPH3.Size = New System.Drawing.Size(80, 29)
        Me.TextBoxMPH3.TabIndex = 87
        Me.TextBoxMPH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxMPH3.WordWrap = False
        '
        'TextBoxGear3
        '
        Me.TextBoxGear3.BackColor = System.Drawing.Color.Black
        Me.TextBoxGear3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxGear3.ForeColor = System.Drawing.Color.Lime
        Me.TextBoxGear3.Location = New System.Drawing.Point(870, 35)
        Me.TextBoxGear3.Name = "TextBoxGear3"
        Me.TextBoxGear3.ReadOnly = True
        Me.TextBoxGear3.Size = New System.Drawing.Size(80, 38)
        Me.TextBoxGear3.TabIndex = 86
        Me.TextBoxGear3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBoxGear3.WordWrap = False
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(699, 331)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 22)
        Me.Label46.TabIndex = 80
        Me.Label46.Text = "65%"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapE6
        '
        Me.TBShiftMapE6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE6.Location = New System.Drawing.Point(699, 377)
        Me.TBShiftMapE6.MaxLength = 3
        Me.TBShiftMapE6.Name = "TBShiftMapE6"
        Me.TBShiftMapE6.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE6.TabIndex = 126
        Me.TBShiftMapE6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE2
        '
        Me.TBShiftMapE2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE2.Location = New System.Drawing.Point(699, 354)
        Me.TBShiftMapE2.MaxLength = 3
        Me.TBShiftMapE2.Name = "TBShiftMapE2"
        Me.TBShiftMapE2.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE2.TabIndex = 122
        Me.TBShiftMapE2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(649, 331)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 22)
        Me.Label45.TabIndex = 74
        Me.Label45.Text = "35%"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapE5
        '
        Me.TBShiftMapE5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE5.Location = New System.Drawing.Point(649, 377)
        Me.TBShiftMapE5.MaxLength = 3
        Me.TBShiftMapE5.Name = "TBShiftMapE5"
        Me.TBShiftMapE5.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE5.TabIndex = 125
        Me.TBShiftMapE5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE1
        '
        Me.TBShiftMapE1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE1.Location = New System.Drawing.Point(649, 354)
        Me.TBShiftMapE1.MaxLength = 3
        Me.TBShiftMapE1.Name = "TBShiftMapE1"
        Me.TBShiftMapE1.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE1.TabIndex = 121
        Me.TBShiftMapE1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED6
        '
        Me.TBShiftMapED6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED6.Location = New System.Drawing.Point(287, 377)
        Me.TBShiftMapED6.MaxLength = 3
        Me.TBShiftMapED6.Name = "TBShiftMapED6"
        Me.TBShiftMapED6.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED6.TabIndex = 106
        Me.TBShiftMapED6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.Location = New System.Drawing.Point(287, 331)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(50, 22)
        Me.Label79.TabIndex = 65
        Me.Label79.Text = "65%"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapED2
        '
        Me.TBShiftMapED2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED2.Location = New System.Drawing.Point(287, 354)
        Me.TBShiftMapED2.MaxLength = 3
        Me.TBShiftMapED2.Name = "TBShiftMapED2"
        Me.TBShiftMapED2.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED2.TabIndex = 102
        Me.TBShiftMapED2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.Location = New System.Drawing.Point(237, 331)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(50, 22)
        Me.Label92.TabIndex = 59
        Me.Label92.Text = "35%"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapED5
        '
        Me.TBShiftMapED5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED5.Location = New System.Drawing.Point(237, 377)
        Me.TBShiftMapED5.MaxLength = 3
        Me.TBShiftMapED5.Name = "TBShiftMapED5"
        Me.TBShiftMapED5.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED5.TabIndex = 105
        Me.TBShiftMapED5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED1
        '
        Me.TBShiftMapED1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED1.Location = New System.Drawing.Point(237, 354)
        Me.TBShiftMapED1.MaxLength = 3
        Me.TBShiftMapED1.Name = "TBShiftMapED1"
        Me.TBShiftMapED1.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED1.TabIndex = 101
        Me.TBShiftMapED1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Lime
        Me.Panel4.ForeColor = System.Drawing.Color.Transparent
        Me.Panel4.Location = New System.Drawing.Point(584, 160)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(5, 5)
        Me.Panel4.TabIndex = 55
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.Sport)
        Me.GroupBox46.Controls.Add(Me.Label101)
        Me.GroupBox46.Controls.Add(Me.ledtcu)
        Me.GroupBox46.Controls.Add(Me.PictureBox1)
        Me.GroupBox46.Controls.Add(Me.CheckBoxPointer)
        Me.GroupBox46.Controls.Add(Me.CheckBox36)
        Me.GroupBox46.Controls.Add(Me.MapEcoLED)
        Me.GroupBox46.Controls.Add(Me.ledEco)
        Me.GroupBox46.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox46.Location = New System.Drawing.Point(3, 551)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(0)
        Me.GroupBox46.Size = New System.Drawing.Size(1230, 69)
        Me.GroupBox46.TabIndex = 54
        Me.GroupBox46.TabStop = False
        '
        'Sport
        '
        Me.Sport.AutoSize = True
        Me.Sport.Location = New System.Drawing.Point(90, 12)
        Me.Sport.Name = "Sport"
        Me.Sport.Size = New System.Drawing.Size(63, 15)
        Me.Sport.TabIndex = 99
        Me.Sport.Text = "Eco Mode"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(14, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(65, 15)
        Me.Label101.TabIndex = 98
        Me.Label101.Text = "TCU Active"
        '
        'ledtcu
        '
        Me.ledtcu.Image = CType(resources.GetObject("ledtcu.Image"), System.Drawing.Image)
        Me.ledtcu.Location = New System.Drawing.Point(35, 33)
        Me.ledtcu.Name = "ledtcu"
        Me.ledtcu.Size = New System.Drawing.Size(31, 29)
        Me.ledtcu.TabIndex = 97
        Me.ledtcu.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(35, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 29)
        Me.PictureBox1.TabIndex = 96
        Me.PictureBox1.TabStop = False
        '
        'CheckBoxPointer
        '
        Me.CheckBoxPointer.AutoSize = True
        Me.CheckBoxPointer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBoxPointer.Location = New System.Drawing.Point(173, 40)
        Me.CheckBoxPointer.Name = "CheckBoxPointer"
        Me.CheckBoxPointer.Size = New System.Drawing.Size(125, 19)
        Me.CheckBoxPointer.TabIndex = 85
        Me.CheckBoxPointer.Text = "Real Time Pointer"
        Me.CheckBoxPointer.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox36.Location = New System.Drawing.Point(173, 17)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(130, 19)
        Me.CheckBox36.TabIndex = 94
        Me.CheckBox36.Text = "Enable TCU Shifter"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'MapEcoLED
        '
        Me.MapEcoLED.Image = CType(resources.GetObject("MapEcoLED.Image"), System.Drawing.Image)
        Me.MapEcoLED.Location = New System.Drawing.Point(110, 33)
        Me.MapEcoLED.Name = "MapEcoLED"
        Me.MapEcoLED.Size = New System.Drawing.Size(31, 29)
        Me.MapEcoLED.TabIndex = 97
        Me.MapEcoLED.TabStop = False
        '
        'ledEco
        '
        Me.ledEco.Image = CType(resources.GetObject("ledEco.Image"), System.Drawing.Image)
        Me.ledEco.Location = New System.Drawing.Point(110, 33)
        Me.ledEco.Name = "ledEco"
        Me.ledEco.Size = New System.Drawing.Size(31, 29)
        Me.ledEco.TabIndex = 98
        Me.ledEco.TabStop = False
        '
        'TBShiftMapED7
        '
        Me.TBShiftMapED7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED7.Location = New System.Drawing.Point(337, 377)
        Me.TBShiftMapED7.MaxLength = 3
        Me.TBShiftMapED7.Name = "TBShiftMapED7"
        Me.TBShiftMapED7.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED7.TabIndex = 107
        Me.TBShiftMapED7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED3
        '
        Me.TBShiftMapED3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED3.Location = New System.Drawing.Point(337, 354)
        Me.TBShiftMapED3.MaxLength = 3
        Me.TBShiftMapED3.Name = "TBShiftMapED3"
        Me.TBShiftMapED3.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED3.TabIndex = 103
        Me.TBShiftMapED3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(337, 331)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(50, 22)
        Me.Label78.TabIndex = 31
        Me.Label78.Text = "95%"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapED4
        '
        Me.TBShiftMapED4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED4.Location = New System.Drawing.Point(187, 377)
        Me.TBShiftMapED4.MaxLength = 3
        Me.TBShiftMapED4.Name = "TBShiftMapED4"
        Me.TBShiftMapED4.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED4.TabIndex = 104
        Me.TBShiftMapED4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapED0
        '
        Me.TBShiftMapED0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapED0.Location = New System.Drawing.Point(187, 354)
        Me.TBShiftMapED0.MaxLength = 3
        Me.TBShiftMapED0.Name = "TBShiftMapED0"
        Me.TBShiftMapED0.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapED0.TabIndex = 100
        Me.TBShiftMapED0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Location = New System.Drawing.Point(122, 378)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(64, 22)
        Me.Label76.TabIndex = 26
        Me.Label76.Text = "3 -> 2 ="
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Black
        Me.Label75.Location = New System.Drawing.Point(122, 355)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(64, 22)
        Me.Label75.TabIndex = 25
        Me.Label75.Text = "2 -> 1 ="
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.Location = New System.Drawing.Point(187, 331)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(50, 22)
        Me.Label74.TabIndex = 24
        Me.Label74.Text = "5%"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(749, 331)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(50, 22)
        Me.Label71.TabIndex = 23
        Me.Label71.Text = "95%"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(599, 331)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 22)
        Me.Label32.TabIndex = 22
        Me.Label32.Text = "5%"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TBShiftMapE7
        '
        Me.TBShiftMapE7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE7.Location = New System.Drawing.Point(749, 377)
        Me.TBShiftMapE7.MaxLength = 3
        Me.TBShiftMapE7.Name = "TBShiftMapE7"
        Me.TBShiftMapE7.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE7.TabIndex = 127
        Me.TBShiftMapE7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE3
        '
        Me.TBShiftMapE3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE3.Location = New System.Drawing.Point(749, 354)
        Me.TBShiftMapE3.MaxLength = 3
        Me.TBShiftMapE3.Name = "TBShiftMapE3"
        Me.TBShiftMapE3.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE3.TabIndex = 123
        Me.TBShiftMapE3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE4
        '
        Me.TBShiftMapE4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE4.Location = New System.Drawing.Point(599, 377)
        Me.TBShiftMapE4.MaxLength = 3
        Me.TBShiftMapE4.Name = "TBShiftMapE4"
        Me.TBShiftMapE4.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE4.TabIndex = 124
        Me.TBShiftMapE4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapE0
        '
        Me.TBShiftMapE0.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapE0.Location = New System.Drawing.Point(599, 354)
        Me.TBShiftMapE0.MaxLength = 3
        Me.TBShiftMapE0.Name = "TBShiftMapE0"
        Me.TBShiftMapE0.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapE0.TabIndex = 120
        Me.TBShiftMapE0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(534, 378)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(64, 22)
        Me.Label39.TabIndex = 10
        Me.Label39.Text = "2 -> 3 ="
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(534, 355)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(64, 22)
        Me.Label38.TabIndex = 9
        Me.Label38.Text = "1 -> 2 ="
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ShiftMap2
        '
        Me.ShiftMap2.BackColor = System.Drawing.Color.DimGray
        Me.ShiftMap2.Location = New System.Drawing.Point(37, 6)
        Me.ShiftMap2.Name = "ShiftMap2"
        Me.ShiftMap2.Size = New System.Drawing.Size(830, 295)
        Me.ShiftMap2.TabIndex = 8
        Me.ShiftMap2.TabStop = False
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(883, 18)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(56, 20)
        Me.Label88.TabIndex = 89
        Me.Label88.Text = "GEAR"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.Location = New System.Drawing.Point(888, 75)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(44, 20)
        Me.Label93.TabIndex = 90
        Me.Label93.Text = "MPH"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.Location = New System.Drawing.Point(888, 131)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(44, 20)
        Me.Label94.TabIndex = 91
        Me.Label94.Text = "RPM"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(889, 184)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(39, 20)
        Me.Label95.TabIndex = 93
        Me.Label95.Text = "TPS"
        '
        'LabelAdaptive3
        '
        Me.LabelAdaptive3.AutoSize = True
        Me.LabelAdaptive3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelAdaptive3.Location = New System.Drawing.Point(871, 239)
        Me.LabelAdaptive3.Name = "LabelAdaptive3"
        Me.LabelAdaptive3.Size = New System.Drawing.Size(89, 20)
        Me.LabelAdaptive3.TabIndex = 200
        Me.LabelAdaptive3.Text = "ADAPTIVE"
        '
        'TabPageShiftS
        '
        Me.TabPageShiftS.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabPageShiftS.Controls.Add(Me.PBS56)
        Me.TabPageShiftS.Controls.Add(Me.PBS45)
        Me.TabPageShiftS.Controls.Add(Me.PBS34)
        Me.TabPageShiftS.Controls.Add(Me.PBS23)
        Me.TabPageShiftS.Controls.Add(Me.PBS12)
        Me.TabPageShiftS.Controls.Add(Me.PBS65)
        Me.TabPageShiftS.Controls.Add(Me.PBS54)
        Me.TabPageShiftS.Controls.Add(Me.PBS43)
        Me.TabPageShiftS.Controls.Add(Me.PBS32)
        Me.TabPageShiftS.Controls.Add(Me.PBS21)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS18)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS14)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS17)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS10)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS19)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS16)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS13)
        Me.TabPageShiftS.Controls.Add(Me.Label160)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS15)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS12)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS9)
        Me.TabPageShiftS.Controls.Add(Me.Label161)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS11)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS8)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD18)
        Me.TabPageShiftS.Controls.Add(Me.Label162)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD14)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD17)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD19)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD15)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD16)
        Me.TabPageShiftS.Controls.Add(Me.Label163)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD11)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD13)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD12)
        Me.TabPageShiftS.Controls.Add(Me.Label169)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD8)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD10)
        Me.TabPageShiftS.Controls.Add(Me.Label170)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD9)
        Me.TabPageShiftS.Controls.Add(Me.Label171)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS6)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS2)
        Me.TabPageShiftS.Controls.Add(Me.Label172)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS5)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS1)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD6)
        Me.TabPageShiftS.Controls.Add(Me.Label173)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD2)
        Me.TabPageShiftS.Controls.Add(Me.Label174)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD5)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD1)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD7)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD3)
        Me.TabPageShiftS.Controls.Add(Me.Label176)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD4)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapSD0)
        Me.TabPageShiftS.Controls.Add(Me.Label177)
        Me.TabPageShiftS.Controls.Add(Me.Label178)
        Me.TabPageShiftS.Controls.Add(Me.Label179)
        Me.TabPageShiftS.Controls.Add(Me.Label180)
        Me.TabPageShiftS.Controls.Add(Me.Label181)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS7)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS3)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS4)
        Me.TabPageShiftS.Controls.Add(Me.TBShiftMapS0)
        Me.TabPageShiftS.Controls.Add(Me.Label183)
        Me.TabPageShiftS.Controls.Add(Me.Label184)
        Me.TabPageShiftS.Controls.Add(Me.Label442)
        Me.TabPageShiftS.Controls.Add(Me.Label441)
        Me.TabPageShiftS.Controls.Add(Me.GroupBox19)
        Me.TabPageShiftS.Controls.Add(Me.TextBoxAdaptive4)
        Me.TabPageShiftS.Controls.Add(Me.TextBoxTPS4)
        Me.TabPageShiftS.Controls.Add(Me.TextBoxRPM4)
        Me.TabPageShiftS.Controls.Add(Me.TextBoxMPH4)
        Me.TabPageShiftS.Controls.Add(Me.TextBoxgear4)
        Me.TabPageShiftS.Controls.Add(Me.Panel4S)
        Me.TabPageShiftS.Controls.Add(Me.ShiftMap2S)
        Me.TabPageShiftS.Controls.Add(Me.Label168)
        Me.TabPageShiftS.Controls.Add(Me.Label167)
        Me.TabPageShiftS.Controls.Add(Me.Label166)
        Me.TabPageShiftS.Controls.Add(Me.Label165)
        Me.TabPageShiftS.Controls.Add(Me.LabelAdaptive4)
        Me.TabPageShiftS.Location = New System.Drawing.Point(4, 34)
        Me.TabPageShiftS.Name = "TabPageShiftS"
        Me.TabPageShiftS.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageShiftS.Size = New System.Drawing.Size(1236, 623)
        Me.TabPageShiftS.TabIndex = 12
        Me.TabPageShiftS.Text = "Shift Map S"
        '
        'PBS56
        '
        Me.PBS56.BackColor = System.Drawing.Color.DimGray
        Me.PBS56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS56.Location = New System.Drawing.Point(495, 447)
        Me.PBS56.Name = "PBS56"
        Me.PBS56.Size = New System.Drawing.Size(38, 22)
        Me.PBS56.TabIndex = 280
        Me.PBS56.TabStop = False
        '
        'PBS45
        '
        Me.PBS45.BackColor = System.Drawing.Color.DimGray
        Me.PBS45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS45.Location = New System.Drawing.Point(495, 424)
        Me.PBS45.Name = "PBS45"
        Me.PBS45.Size = New System.Drawing.Size(38, 22)
        Me.PBS45.TabIndex = 279
        Me.PBS45.TabStop = False
        '
        'PBS34
        '
        Me.PBS34.BackColor = System.Drawing.Color.DimGray
        Me.PBS34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS34.Location = New System.Drawing.Point(495, 401)
        Me.PBS34.Name = "PBS34"
        Me.PBS34.Size = New System.Drawing.Size(38, 22)
        Me.PBS34.TabIndex = 278
        Me.PBS34.TabStop = False
        '
        'PBS23
        '
        Me.PBS23.BackColor = System.Drawing.Color.DimGray
        Me.PBS23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS23.Location = New System.Drawing.Point(495, 378)
        Me.PBS23.Name = "PBS23"
        Me.PBS23.Size = New System.Drawing.Size(38, 22)
        Me.PBS23.TabIndex = 277
        Me.PBS23.TabStop = False
        '
        'PBS12
        '
        Me.PBS12.BackColor = System.Drawing.Color.DimGray
        Me.PBS12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS12.Location = New System.Drawing.Point(495, 355)
        Me.PBS12.Name = "PBS12"
        Me.PBS12.Size = New System.Drawing.Size(38, 22)
        Me.PBS12.TabIndex = 276
        Me.PBS12.TabStop = False
        '
        'PBS65
        '
        Me.PBS65.BackColor = System.Drawing.Color.DimGray
        Me.PBS65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS65.Location = New System.Drawing.Point(83, 447)
        Me.PBS65.Name = "PBS65"
        Me.PBS65.Size = New System.Drawing.Size(38, 22)
        Me.PBS65.TabIndex = 275
        Me.PBS65.TabStop = False
        '
        'PBS54
        '
        Me.PBS54.BackColor = System.Drawing.Color.DimGray
        Me.PBS54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS54.Location = New System.Drawing.Point(83, 424)
        Me.PBS54.Name = "PBS54"
        Me.PBS54.Size = New System.Drawing.Size(38, 22)
        Me.PBS54.TabIndex = 274
        Me.PBS54.TabStop = False
        '
        'PBS43
        '
        Me.PBS43.BackColor = System.Drawing.Color.DimGray
        Me.PBS43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS43.Location = New System.Drawing.Point(83, 401)
        Me.PBS43.Name = "PBS43"
        Me.PBS43.Size = New System.Drawing.Size(38, 22)
        Me.PBS43.TabIndex = 273
        Me.PBS43.TabStop = False
        '
        'PBS32
        '
        Me.PBS32.BackColor = System.Drawing.Color.DimGray
        Me.PBS32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS32.Location = New System.Drawing.Point(83, 378)
        Me.PBS32.Name = "PBS32"
        Me.PBS32.Size = New System.Drawing.Size(38, 22)
        Me.PBS32.TabIndex = 272
        Me.PBS32.TabStop = False
        '
        'PBS21
        '
        Me.PBS21.BackColor = System.Drawing.Color.DimGray
        Me.PBS21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PBS21.Location = New System.Drawing.Point(83, 355)
        Me.PBS21.Name = "PBS21"
        Me.PBS21.Size = New System.Drawing.Size(38, 22)
        Me.PBS21.TabIndex = 271
        Me.PBS21.TabStop = False
        '
        'TBShiftMapS18
        '
        Me.TBShiftMapS18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS18.Location = New System.Drawing.Point(699, 446)
        Me.TBShiftMapS18.MaxLength = 3
        Me.TBShiftMapS18.Name = "TBShiftMapS18"
        Me.TBShiftMapS18.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS18.TabIndex = 269
        Me.TBShiftMapS18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS14
        '
        Me.TBShiftMapS14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS14.Location = New System.Drawing.Point(699, 423)
        Me.TBShiftMapS14.MaxLength = 3
        Me.TBShiftMapS14.Name = "TBShiftMapS14"
        Me.TBShiftMapS14.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS14.TabIndex = 265
        Me.TBShiftMapS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS17
        '
        Me.TBShiftMapS17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS17.Location = New System.Drawing.Point(649, 446)
        Me.TBShiftMapS17.MaxLength = 3
        Me.TBShiftMapS17.Name = "TBShiftMapS17"
        Me.TBShiftMapS17.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS17.TabIndex = 268
        Me.TBShiftMapS17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS10
        '
        Me.TBShiftMapS10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS10.Location = New System.Drawing.Point(699, 400)
        Me.TBShiftMapS10.MaxLength = 3
        Me.TBShiftMapS10.Name = "TBShiftMapS10"
        Me.TBShiftMapS10.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS10.TabIndex = 261
        Me.TBShiftMapS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS19
        '
        Me.TBShiftMapS19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS19.Location = New System.Drawing.Point(749, 446)
        Me.TBShiftMapS19.MaxLength = 3
        Me.TBShiftMapS19.Name = "TBShiftMapS19"
        Me.TBShiftMapS19.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS19.TabIndex = 270
        Me.TBShiftMapS19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS16
        '
        Me.TBShiftMapS16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS16.Location = New System.Drawing.Point(599, 446)
        Me.TBShiftMapS16.MaxLength = 3
        Me.TBShiftMapS16.Name = "TBShiftMapS16"
        Me.TBShiftMapS16.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS16.TabIndex = 267
        Me.TBShiftMapS16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS13
        '
        Me.TBShiftMapS13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS13.Location = New System.Drawing.Point(649, 423)
        Me.TBShiftMapS13.MaxLength = 3
        Me.TBShiftMapS13.Name = "TBShiftMapS13"
        Me.TBShiftMapS13.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS13.TabIndex = 264
        Me.TBShiftMapS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label160.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Black
        Me.Label160.Location = New System.Drawing.Point(534, 447)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(64, 22)
        Me.Label160.TabIndex = 225
        Me.Label160.Text = "5 -> 6 ="
        '
        'TBShiftMapS15
        '
        Me.TBShiftMapS15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS15.Location = New System.Drawing.Point(749, 423)
        Me.TBShiftMapS15.MaxLength = 3
        Me.TBShiftMapS15.Name = "TBShiftMapS15"
        Me.TBShiftMapS15.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS15.TabIndex = 266
        Me.TBShiftMapS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS12
        '
        Me.TBShiftMapS12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS12.Location = New System.Drawing.Point(599, 423)
        Me.TBShiftMapS12.MaxLength = 3
        Me.TBShiftMapS12.Name = "TBShiftMapS12"
        Me.TBShiftMapS12.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS12.TabIndex = 263
        Me.TBShiftMapS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS9
        '
        Me.TBShiftMapS9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS9.Location = New System.Drawing.Point(649, 400)
        Me.TBShiftMapS9.MaxLength = 3
        Me.TBShiftMapS9.Name = "TBShiftMapS9"
        Me.TBShiftMapS9.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS9.TabIndex = 260
        Me.TBShiftMapS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Location = New System.Drawing.Point(534, 424)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(64, 22)
        Me.Label161.TabIndex = 223
        Me.Label161.Text = "4 -> 5 ="
        '
        'TBShiftMapS11
        '
        Me.TBShiftMapS11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS11.Location = New System.Drawing.Point(749, 400)
        Me.TBShiftMapS11.MaxLength = 3
        Me.TBShiftMapS11.Name = "TBShiftMapS11"
        Me.TBShiftMapS11.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS11.TabIndex = 262
        Me.TBShiftMapS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapS8
        '
        Me.TBShiftMapS8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapS8.Location = New System.Drawing.Point(599, 400)
        Me.TBShiftMapS8.MaxLength = 3
        Me.TBShiftMapS8.Name = "TBShiftMapS8"
        Me.TBShiftMapS8.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapS8.TabIndex = 259
        Me.TBShiftMapS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD18
        '
        Me.TBShiftMapSD18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD18.Location = New System.Drawing.Point(287, 446)
        Me.TBShiftMapSD18.MaxLength = 3
        Me.TBShiftMapSD18.Name = "TBShiftMapSD18"
        Me.TBShiftMapSD18.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD18.TabIndex = 249
        Me.TBShiftMapSD18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Black
        Me.Label162.Location = New System.Drawing.Point(534, 401)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 22)
        Me.Label162.TabIndex = 215
        Me.Label162.Text = "3 -> 4 ="
        '
        'TBShiftMapSD14
        '
        Me.TBShiftMapSD14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD14.Location = New System.Drawing.Point(287, 423)
        Me.TBShiftMapSD14.MaxLength = 3
        Me.TBShiftMapSD14.Name = "TBShiftMapSD14"
        Me.TBShiftMapSD14.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD14.TabIndex = 245
        Me.TBShiftMapSD14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD17
        '
        Me.TBShiftMapSD17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD17.Location = New System.Drawing.Point(237, 446)
        Me.TBShiftMapSD17.MaxLength = 3
        Me.TBShiftMapSD17.Name = "TBShiftMapSD17"
        Me.TBShiftMapSD17.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD17.TabIndex = 248
        Me.TBShiftMapSD17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD19
        '
        Me.TBShiftMapSD19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD19.Location = New System.Drawing.Point(337, 446)
        Me.TBShiftMapSD19.MaxLength = 3
        Me.TBShiftMapSD19.Name = "TBShiftMapSD19"
        Me.TBShiftMapSD19.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD19.TabIndex = 250
        Me.TBShiftMapSD19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBShiftMapSD15
        '
        Me.TBShiftMapSD15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBShiftMapSD15.Location = New System.Drawing.Point(337, 423)
        Me.TBShiftMapSD15.MaxLength = 3
        Me.TBShiftMapSD15.Name = "TBShiftMapSD15"
        Me.TBShiftMapSD15.Size = New System.Drawing.Size(50, 23)
        Me.TBShiftMapSD15.TabIndex = 246
        Me.TBShiftMapSD15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
