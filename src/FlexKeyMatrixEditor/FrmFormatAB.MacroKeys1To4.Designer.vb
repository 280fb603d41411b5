Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMacroKeys1To4()
        'UcfabMacroKey14
        Me.UcfabMacroKey14.Location = New System.Drawing.Point(13, 393)
        Me.UcfabMacroKey14.Name = "UcfabMacroKey14"
        Me.UcfabMacroKey14.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey14.TabIndex = 13
        Me.UcfabMacroKey14.Tag = "242"
        'UcfabMacroKey13
        Me.UcfabMacroKey13.Location = New System.Drawing.Point(13, 366)
        Me.UcfabMacroKey13.Name = "UcfabMacroKey13"
        Me.UcfabMacroKey13.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey13.TabIndex = 12
        Me.UcfabMacroKey13.Tag = "243"
        'UcfabMacroKey12
        Me.UcfabMacroKey12.Location = New System.Drawing.Point(13, 338)
        Me.UcfabMacroKey12.Name = "UcfabMacroKey12"
        Me.UcfabMacroKey12.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey12.TabIndex = 11
        Me.UcfabMacroKey12.Tag = "244"
        'UcfabMacroKey11
        Me.UcfabMacroKey11.Location = New System.Drawing.Point(13, 310)
        Me.UcfabMacroKey11.Name = "UcfabMacroKey11"
        Me.UcfabMacroKey11.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey11.TabIndex = 10
        Me.UcfabMacroKey11.Tag = "245"
        'UcfabMacroKey10
        Me.UcfabMacroKey10.Location = New System.Drawing.Point(13, 283)
        Me.UcfabMacroKey10.Name = "UcfabMacroKey10"
        Me.UcfabMacroKey10.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey10.TabIndex = 9
        Me.UcfabMacroKey10.Tag = "246"
        'UcfabMacroKey9
        Me.UcfabMacroKey9.Location = New System.Drawing.Point(13, 255)
        Me.UcfabMacroKey9.Name = "UcfabMacroKey9"
        Me.UcfabMacroKey9.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey9.TabIndex = 8
        Me.UcfabMacroKey9.Tag = "247"
        'UcfabMacroKey8
        Me.UcfabMacroKey8.Location = New System.Drawing.Point(13, 227)
        Me.UcfabMacroKey8.Name = "UcfabMacroKey8"
        Me.UcfabMacroKey8.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey8.TabIndex = 7
        Me.UcfabMacroKey8.Tag = "248"
        'UcfabMacroKey7
        Me.UcfabMacroKey7.Location = New System.Drawing.Point(13, 200)
        Me.UcfabMacroKey7.Name = "UcfabMacroKey7"
        Me.UcfabMacroKey7.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey7.TabIndex = 6
        Me.UcfabMacroKey7.Tag = "249"
        'UcfabMacroKey6
        Me.UcfabMacroKey6.Location = New System.Drawing.Point(13, 172)
        Me.UcfabMacroKey6.Name = "UcfabMacroKey6"
        Me.UcfabMacroKey6.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey6.TabIndex = 5
        Me.UcfabMacroKey6.Tag = "250"
        'UcfabMacroKey5
        Me.UcfabMacroKey5.Location = New System.Drawing.Point(13, 144)
        Me.UcfabMacroKey5.Name = "UcfabMacroKey5"
        Me.UcfabMacroKey5.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey5.TabIndex = 4
        Me.UcfabMacroKey5.Tag = "251"
        'UcfabMacroKey4
        Me.UcfabMacroKey4.Location = New System.Drawing.Point(13, 117)
        Me.UcfabMacroKey4.Name = "UcfabMacroKey4"
        Me.UcfabMacroKey4.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey4.TabIndex = 3
        Me.UcfabMacroKey4.Tag = "252"
        'UcfabMacroKey3
        Me.UcfabMacroKey3.Location = New System.Drawing.Point(13, 89)
        Me.UcfabMacroKey3.Name = "UcfabMacroKey3"
        Me.UcfabMacroKey3.Size = New System.Drawing.Size(1077, 29)
        Me.UcfabMacroKey3.TabIndex = 2
        Me.UcfabMacroKey3.Tag = "253"
        'UcfabMacroKey2
        Me.UcfabMacroKey2.Location = New System.Drawing.Point(13, 61)
        Me.UcfabMacroKey2.Name = "UcfabMacroKey2"
        Me.UcfabMacroKey2.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey2.TabIndex = 1
        Me.UcfabMacroKey2.Tag = "254"
        'UcfabMacroKey1
        Me.UcfabMacroKey1.Location = New System.Drawing.Point(13, 33)
        Me.UcfabMacroKey1.Name = "UcfabMacroKey1"
        Me.UcfabMacroKey1.Size = New System.Drawing.Size(1081, 28)
        Me.UcfabMacroKey1.TabIndex = 0
        Me.UcfabMacroKey1.Tag = "255"
        'tpgMacroKeys1
        Me.tpgMacroKeys1.Controls.Add(Me.Label2)
        Me.tpgMacroKeys1.Controls.Add(Me.Label3)
        Me.tpgMacroKeys1.Controls.Add(Me.Label4)
        Me.tpgMacroKeys1.Controls.Add(Me.Label5)
        Me.tpgMacroKeys1.Controls.Add(Me.Label6)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey25)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey32)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey33)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey34)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey35)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey36)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey37)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey38)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey39)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey40)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey41)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey42)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey43)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey44)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey45)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey46)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey47)
        Me.tpgMacroKeys1.Controls.Add(Me.UcfabMacroKey48)
        Me.tpgMacroKeys1.Location = New System.Drawing.Point(4, 88)
        Me.tpgMacroKeys1.Name = "tpgMacroKeys1"
        Me.tpgMacroKeys1.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgMacroKeys1.Size = New System.Drawing.Size(192, 8)
        Me.tpgMacroKeys1.TabIndex = 11
        Me.tpgMacroKeys1.Text = "MacroFuncKey 1"
        Me.tpgMacroKeys1.UseVisualStyleBackColor = True
        'Label2
        Me.Label2.Location = New System.Drawing.Point(815, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 26)
        Me.Label2.TabIndex = 143
        Me.Label2.Text = "4"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label3
        Me.Label3.Location = New System.Drawing.Point(677, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 26)
        Me.Label3.TabIndex = 142
        Me.Label3.Text = "3"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label4
        Me.Label4.Location = New System.Drawing.Point(550, 7)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 26)
        Me.Label4.TabIndex = 141
        Me.Label4.Text = "2"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label5
        Me.Label5.Location = New System.Drawing.Point(415, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 26)
        Me.Label5.TabIndex = 140
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label6
        Me.Label6.Location = New System.Drawing.Point(277, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(67, 26)
        Me.Label6.TabIndex = 139
        Me.Label6.Text = "0"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UcfabMacroKey25
        Me.UcfabMacroKey25.Location = New System.Drawing.Point(13, 504)
        Me.UcfabMacroKey25.Name = "UcfabMacroKey25"
        Me.UcfabMacroKey25.Size = New System.Drawing.Size(1090, 28)
        Me.UcfabMacroKey25.TabIndex = 145
        Me.UcfabMacroKey25.Tag = "214"
        'UcfabMacroKey32
        Me.UcfabMacroKey32.Location = New System.Drawing.Point(13, 477)
        Me.UcfabMacroKey32.Name = "UcfabMacroKey32"
        Me.UcfabMacroKey32.Size = New System.Drawing.Size(1090, 27)
        Me.UcfabMacroKey32.TabIndex = 122
        Me.UcfabMacroKey32.Tag = "215"
        'UcfabMacroKey33
        Me.UcfabMacroKey33.Location = New System.Drawing.Point(13, 449)
        Me.UcfabMacroKey33.Name = "UcfabMacroKey33"
        Me.UcfabMacroKey33.Size = New System.Drawing.Size(1090, 28)
        Me.UcfabMacroKey33.TabIndex = 121
        Me.UcfabMacroKey33.Tag = "216"
        'UcfabMacroKey34
        Me.UcfabMacroKey34.Location = New System.Drawing.Point(13, 421)
        Me.UcfabMacroKey34.Name = "UcfabMacroKey34"
        Me.UcfabMacroKey34.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey34.TabIndex = 105
        Me.UcfabMacroKey34.Tag = "217"
        'UcfabMacroKey35
        Me.UcfabMacroKey35.Location = New System.Drawing.Point(13, 393)
        Me.UcfabMacroKey35.Name = "UcfabMacroKey35"
        Me.UcfabMacroKey35.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey35.TabIndex = 104
        Me.UcfabMacroKey35.Tag = "218"
        'UcfabMacroKey36
        Me.UcfabMacroKey36.Location = New System.Drawing.Point(13, 366)
        Me.UcfabMacroKey36.Name = "UcfabMacroKey36"
        Me.UcfabMacroKey36.Size = New System.Drawing.Size(1074, 27)
        Me.UcfabMacroKey36.TabIndex = 103
        Me.UcfabMacroKey36.Tag = "219"
        'UcfabMacroKey37
        Me.UcfabMacroKey37.Location = New System.Drawing.Point(13, 338)
        Me.UcfabMacroKey37.Name = "UcfabMacroKey37"
        Me.UcfabMacroKey37.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey37.TabIndex = 102
        Me.UcfabMacroKey37.Tag = "220"
        'UcfabMacroKey38
        Me.UcfabMacroKey38.Location = New System.Drawing.Point(13, 310)
        Me.UcfabMacroKey38.Name = "UcfabMacroKey38"
        Me.UcfabMacroKey38.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey38.TabIndex = 101
        Me.UcfabMacroKey38.Tag = "221"
        'UcfabMacroKey39
        Me.UcfabMacroKey39.Location = New System.Drawing.Point(13, 283)
        Me.UcfabMacroKey39.Name = "UcfabMacroKey39"
        Me.UcfabMacroKey39.Size = New System.Drawing.Size(1074, 27)
        Me.UcfabMacroKey39.TabIndex = 100
        Me.UcfabMacroKey39.Tag = "222"
        'UcfabMacroKey40
        Me.UcfabMacroKey40.Location = New System.Drawing.Point(13, 255)
        Me.UcfabMacroKey40.Name = "UcfabMacroKey40"
        Me.UcfabMacroKey40.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey40.TabIndex = 99
        Me.UcfabMacroKey40.Tag = "223"
        'UcfabMacroKey41
        Me.UcfabMacroKey41.Location = New System.Drawing.Point(13, 227)
        Me.UcfabMacroKey41.Name = "UcfabMacroKey41"
        Me.UcfabMacroKey41.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey41.TabIndex = 98
        Me.UcfabMacroKey41.Tag = "224"
        'UcfabMacroKey42
        Me.UcfabMacroKey42.Location = New System.Drawing.Point(13, 200)
        Me.UcfabMacroKey42.Name = "UcfabMacroKey42"
        Me.UcfabMacroKey42.Size = New System.Drawing.Size(1074, 27)
        Me.UcfabMacroKey42.TabIndex = 97
        Me.UcfabMacroKey42.Tag = "225"
        'UcfabMacroKey43
        Me.UcfabMacroKey43.Location = New System.Drawing.Point(13, 172)
        Me.UcfabMacroKey43.Name = "UcfabMacroKey43"
        Me.UcfabMacroKey43.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey43.TabIndex = 96
        Me.UcfabMacroKey43.Tag = "226"
        'UcfabMacroKey44
        Me.UcfabMacroKey44.Location = New System.Drawing.Point(13, 144)
        Me.UcfabMacroKey44.Name = "UcfabMacroKey44"
        Me.UcfabMacroKey44.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey44.TabIndex = 95
        Me.UcfabMacroKey44.Tag = "227"
        'UcfabMacroKey45
        Me.UcfabMacroKey45.Location = New System.Drawing.Point(13, 117)
        Me.UcfabMacroKey45.Name = "UcfabMacroKey45"
        Me.UcfabMacroKey45.Size = New System.Drawing.Size(1074, 27)
        Me.UcfabMacroKey45.TabIndex = 94
        Me.UcfabMacroKey45.Tag = "228"
        'UcfabMacroKey46
        Me.UcfabMacroKey46.Location = New System.Drawing.Point(13, 89)
        Me.UcfabMacroKey46.Name = "UcfabMacroKey46"
        Me.UcfabMacroKey46.Size = New System.Drawing.Size(1074, 28)
        Me.UcfabMacroKey46.TabIndex = 93
        Me.UcfabMacroKey46.Tag = "229"
        'UcfabMacroKey47
        Me.UcfabMacroKey47.Location = New System.Drawing.Point(13, 61)
        Me.UcfabMacroKey47.Name = "UcfabMacroKey47"
        Me.UcfabMacroKey47.Size = New System.Drawing.Size(1084, 28)
        Me.UcfabMacroKey47.TabIndex = 92
        Me.UcfabMacroKey47.Tag = "230"
        'UcfabMacroKey48
        Me.UcfabMacroKey48.Location = New System.Drawing.Point(13, 33)
        Me.UcfabMacroKey48.Name = "UcfabMacroKey48"
        Me.UcfabMacroKey48.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey48.TabIndex = 91
        Me.UcfabMacroKey48.Tag = "231"
        'tpgMacroKeys2
        Me.tpgMacroKeys2.Controls.Add(Me.Label36)
        Me.tpgMacroKeys2.Controls.Add(Me.Label37)
        Me.tpgMacroKeys2.Controls.Add(Me.Label38)
        Me.tpgMacroKeys2.Controls.Add(Me.Label39)
        Me.tpgMacroKeys2.Controls.Add(Me.Label40)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey26)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey27)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey28)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey29)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey30)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey31)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey49)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey50)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey51)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey52)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey53)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey54)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey55)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey56)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey57)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey58)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey59)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey60)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey61)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey62)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey63)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey64)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey65)
        Me.tpgMacroKeys2.Controls.Add(Me.UcfabMacroKey66)
        Me.tpgMacroKeys2.Location = New System.Drawing.Point(4, 109)
        Me.tpgMacroKeys2.Name = "tpgMacroKeys2"
        Me.tpgMacroKeys2.Size = New System.Drawing.Size(192, 0)
        Me.tpgMacroKeys2.TabIndex = 12
        Me.tpgMacroKeys2.Text = "MacroFuncKey 2"
        Me.tpgMacroKeys2.UseVisualStyleBackColor = True
        'Label36
        Me.Label36.Location = New System.Drawing.Point(815, 7)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(67, 26)
        Me.Label36.TabIndex = 142
        Me.Label36.Text = "4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label37
        Me.Label37.Location = New System.Drawing.Point(677, 7)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 26)
        Me.Label37.TabIndex = 141
        Me.Label37.Text = "3"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label38
        Me.Label38.Location = New System.Drawing.Point(550, 7)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 26)
        Me.Label38.TabIndex = 140
        Me.Label38.Text = "2"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label39
        Me.Label39.Location = New System.Drawing.Point(415, 7)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(67, 26)
        Me.Label39.TabIndex = 139
        Me.Label39.Text = "1"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label40
        Me.Label40.Location = New System.Drawing.Point(277, 7)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(67, 26)
        Me.Label40.TabIndex = 138
        Me.Label40.Text = "0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UcfabMacroKey26
        Me.UcfabMacroKey26.Location = New System.Drawing.Point(13, 670)
        Me.UcfabMacroKey26.Name = "UcfabMacroKey26"
        Me.UcfabMacroKey26.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey26.TabIndex = 136
        Me.UcfabMacroKey26.Tag = "190"
        'UcfabMacroKey27
        Me.UcfabMacroKey27.Location = New System.Drawing.Point(13, 643)
        Me.UcfabMacroKey27.Name = "UcfabMacroKey27"
        Me.UcfabMacroKey27.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey27.TabIndex = 134
        Me.UcfabMacroKey27.Tag = "191"
        'UcfabMacroKey28
        Me.UcfabMacroKey28.Location = New System.Drawing.Point(13, 615)
        Me.UcfabMacroKey28.Name = "UcfabMacroKey28"
        Me.UcfabMacroKey28.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey28.TabIndex = 126
        Me.UcfabMacroKey28.Tag = "192"
        'UcfabMacroKey29
        Me.UcfabMacroKey29.Location = New System.Drawing.Point(13, 587)
        Me.UcfabMacroKey29.Name = "UcfabMacroKey29"
        Me.UcfabMacroKey29.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey29.TabIndex = 125
        Me.UcfabMacroKey29.Tag = "193"
        'UcfabMacroKey30
        Me.UcfabMacroKey30.Location = New System.Drawing.Point(13, 560)
        Me.UcfabMacroKey30.Name = "UcfabMacroKey30"
        Me.UcfabMacroKey30.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey30.TabIndex = 124
        Me.UcfabMacroKey30.Tag = "194"
        'UcfabMacroKey31
        Me.UcfabMacroKey31.Location = New System.Drawing.Point(13, 532)
        Me.UcfabMacroKey31.Name = "UcfabMacroKey31"
        Me.UcfabMacroKey31.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey31.TabIndex = 123
        Me.UcfabMacroKey31.Tag = "195"
        'UcfabMacroKey49
        Me.UcfabMacroKey49.Location = New System.Drawing.Point(13, 504)
        Me.UcfabMacroKey49.Name = "UcfabMacroKey49"
        Me.UcfabMacroKey49.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey49.TabIndex = 122
        Me.UcfabMacroKey49.Tag = "196"
        'UcfabMacroKey50
        Me.UcfabMacroKey50.Location = New System.Drawing.Point(13, 477)
        Me.UcfabMacroKey50.Name = "UcfabMacroKey50"
        Me.UcfabMacroKey50.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey50.TabIndex = 121
        Me.UcfabMacroKey50.Tag = "197"
        'UcfabMacroKey51
        Me.UcfabMacroKey51.Location = New System.Drawing.Point(13, 449)
        Me.UcfabMacroKey51.Name = "UcfabMacroKey51"
        Me.UcfabMacroKey51.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey51.TabIndex = 120
        Me.UcfabMacroKey51.Tag = "198"
        'UcfabMacroKey52
        Me.UcfabMacroKey52.Location = New System.Drawing.Point(13, 421)
        Me.UcfabMacroKey52.Name = "UcfabMacroKey52"
        Me.UcfabMacroKey52.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey52.TabIndex = 104
        Me.UcfabMacroKey52.Tag = "199"
        'UcfabMacroKey53
        Me.UcfabMacroKey53.Location = New System.Drawing.Point(13, 393)
        Me.UcfabMacroKey53.Name = "UcfabMacroKey53"
        Me.UcfabMacroKey53.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey53.TabIndex = 103
        Me.UcfabMacroKey53.Tag = "200"
        'UcfabMacroKey54
        Me.UcfabMacroKey54.Location = New System.Drawing.Point(13, 366)
        Me.UcfabMacroKey54.Name = "UcfabMacroKey54"
        Me.UcfabMacroKey54.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey54.TabIndex = 102
        Me.UcfabMacroKey54.Tag = "201"
        'UcfabMacroKey55
        Me.UcfabMacroKey55.Location = New System.Drawing.Point(13, 338)
        Me.UcfabMacroKey55.Name = "UcfabMacroKey55"
        Me.UcfabMacroKey55.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey55.TabIndex = 101
        Me.UcfabMacroKey55.Tag = "202"
        'UcfabMacroKey56
        Me.UcfabMacroKey56.Location = New System.Drawing.Point(13, 310)
        Me.UcfabMacroKey56.Name = "UcfabMacroKey56"
        Me.UcfabMacroKey56.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey56.TabIndex = 100
        Me.UcfabMacroKey56.Tag = "203"
        'UcfabMacroKey57
        Me.UcfabMacroKey57.Location = New System.Drawing.Point(13, 283)
        Me.UcfabMacroKey57.Name = "UcfabMacroKey57"
        Me.UcfabMacroKey57.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey57.TabIndex = 99
        Me.UcfabMacroKey57.Tag = "204"
        'UcfabMacroKey58
        Me.UcfabMacroKey58.Location = New System.Drawing.Point(13, 255)
        Me.UcfabMacroKey58.Name = "UcfabMacroKey58"
        Me.UcfabMacroKey58.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey58.TabIndex = 98
        Me.UcfabMacroKey58.Tag = "205"
        'UcfabMacroKey59
        Me.UcfabMacroKey59.Location = New System.Drawing.Point(13, 227)
        Me.UcfabMacroKey59.Name = "UcfabMacroKey59"
        Me.UcfabMacroKey59.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey59.TabIndex = 97
        Me.UcfabMacroKey59.Tag = "206"
        'UcfabMacroKey60
        Me.UcfabMacroKey60.Location = New System.Drawing.Point(13, 200)
        Me.UcfabMacroKey60.Name = "UcfabMacroKey60"
        Me.UcfabMacroKey60.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey60.TabIndex = 96
        Me.UcfabMacroKey60.Tag = "207"
        'UcfabMacroKey61
        Me.UcfabMacroKey61.Location = New System.Drawing.Point(13, 172)
        Me.UcfabMacroKey61.Name = "UcfabMacroKey61"
        Me.UcfabMacroKey61.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey61.TabIndex = 95
        Me.UcfabMacroKey61.Tag = "208"
        'UcfabMacroKey62
        Me.UcfabMacroKey62.Location = New System.Drawing.Point(13, 144)
        Me.UcfabMacroKey62.Name = "UcfabMacroKey62"
        Me.UcfabMacroKey62.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey62.TabIndex = 94
        Me.UcfabMacroKey62.Tag = "209"
        'UcfabMacroKey63
        Me.UcfabMacroKey63.Location = New System.Drawing.Point(13, 117)
        Me.UcfabMacroKey63.Name = "UcfabMacroKey63"
        Me.UcfabMacroKey63.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey63.TabIndex = 93
        Me.UcfabMacroKey63.Tag = "210"
        'UcfabMacroKey64
        Me.UcfabMacroKey64.Location = New System.Drawing.Point(13, 89)
        Me.UcfabMacroKey64.Name = "UcfabMacroKey64"
        Me.UcfabMacroKey64.Size = New System.Drawing.Size(1077, 29)
        Me.UcfabMacroKey64.TabIndex = 92
        Me.UcfabMacroKey64.Tag = "211"
        'UcfabMacroKey65
        Me.UcfabMacroKey65.Location = New System.Drawing.Point(13, 61)
        Me.UcfabMacroKey65.Name = "UcfabMacroKey65"
        Me.UcfabMacroKey65.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey65.TabIndex = 91
        Me.UcfabMacroKey65.Tag = "212"
        'UcfabMacroKey66
        Me.UcfabMacroKey66.Location = New System.Drawing.Point(13, 33)
        Me.UcfabMacroKey66.Name = "UcfabMacroKey66"
        Me.UcfabMacroKey66.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey66.TabIndex = 90
        Me.UcfabMacroKey66.Tag = "213"
        'tpgMacroKeys3
        Me.tpgMacroKeys3.Controls.Add(Me.Label7)
        Me.tpgMacroKeys3.Controls.Add(Me.Label14)
        Me.tpgMacroKeys3.Controls.Add(Me.Label15)
        Me.tpgMacroKeys3.Controls.Add(Me.Label16)
        Me.tpgMacroKeys3.Controls.Add(Me.Label17)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey67)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey68)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey69)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey70)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey71)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey72)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey73)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey74)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey75)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey76)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey77)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey78)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey79)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey80)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey81)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey82)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey83)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey84)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey85)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey86)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey87)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey88)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey89)
        Me.tpgMacroKeys3.Controls.Add(Me.UcfabMacroKey90)
        Me.tpgMacroKeys3.Location = New System.Drawing.Point(4, 130)
        Me.tpgMacroKeys3.Name = "tpgMacroKeys3"
        Me.tpgMacroKeys3.Size = New System.Drawing.Size(192, 0)
        Me.tpgMacroKeys3.TabIndex = 13
        Me.tpgMacroKeys3.Text = "MacroFuncKey 3"
        Me.tpgMacroKeys3.UseVisualStyleBackColor = True
        'Label7
        Me.Label7.Location = New System.Drawing.Point(815, 7)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 26)
        Me.Label7.TabIndex = 171
        Me.Label7.Text = "4"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label14
        Me.Label14.Location = New System.Drawing.Point(677, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(67, 26)
        Me.Label14.TabIndex = 170
        Me.Label14.Text = "3"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label15
        Me.Label15.Location = New System.Drawing.Point(550, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 26)
        Me.Label15.TabIndex = 169
        Me.Label15.Text = "2"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label16
        Me.Label16.Location = New System.Drawing.Point(415, 7)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(67, 26)
        Me.Label16.TabIndex = 168
        Me.Label16.Text = "1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label17
        Me.Label17.Location = New System.Drawing.Point(277, 7)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 26)
        Me.Label17.TabIndex = 167
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UcfabMacroKey67
        Me.UcfabMacroKey67.Location = New System.Drawing.Point(13, 670)
        Me.UcfabMacroKey67.Name = "UcfabMacroKey67"
        Me.UcfabMacroKey67.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey67.TabIndex = 166
        Me.UcfabMacroKey67.Tag = "168"
        'UcfabMacroKey68
        Me.UcfabMacroKey68.Location = New System.Drawing.Point(13, 643)
        Me.UcfabMacroKey68.Name = "UcfabMacroKey68"
        Me.UcfabMacroKey68.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey68.TabIndex = 165
        Me.UcfabMacroKey68.Tag = "169"
        'UcfabMacroKey69
        Me.UcfabMacroKey69.Location = New System.Drawing.Point(13, 615)
        Me.UcfabMacroKey69.Name = "UcfabMacroKey69"
        Me.UcfabMacroKey69.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey69.TabIndex = 164
        Me.UcfabMacroKey69.Tag = "170"
        'UcfabMacroKey70
        Me.UcfabMacroKey70.Location = New System.Drawing.Point(13, 587)
        Me.UcfabMacroKey70.Name = "UcfabMacroKey70"
        Me.UcfabMacroKey70.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey70.TabIndex = 163
        Me.UcfabMacroKey70.Tag = "171"
        'UcfabMacroKey71
        Me.UcfabMacroKey71.Location = New System.Drawing.Point(13, 560)
        Me.UcfabMacroKey71.Name = "UcfabMacroKey71"
        Me.UcfabMacroKey71.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey71.TabIndex = 162
        Me.UcfabMacroKey71.Tag = "172"
        'UcfabMacroKey72
        Me.UcfabMacroKey72.Location = New System.Drawing.Point(13, 532)
        Me.UcfabMacroKey72.Name = "UcfabMacroKey72"
        Me.UcfabMacroKey72.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey72.TabIndex = 161
        Me.UcfabMacroKey72.Tag = "173"
        'UcfabMacroKey73
        Me.UcfabMacroKey73.Location = New System.Drawing.Point(13, 504)
        Me.UcfabMacroKey73.Name = "UcfabMacroKey73"
        Me.UcfabMacroKey73.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey73.TabIndex = 160
        Me.UcfabMacroKey73.Tag = "174"
        'UcfabMacroKey74
        Me.UcfabMacroKey74.Location = New System.Drawing.Point(13, 477)
        Me.UcfabMacroKey74.Name = "UcfabMacroKey74"
        Me.UcfabMacroKey74.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey74.TabIndex = 159
        Me.UcfabMacroKey74.Tag = "175"
        'UcfabMacroKey75
        Me.UcfabMacroKey75.Location = New System.Drawing.Point(13, 449)
        Me.UcfabMacroKey75.Name = "UcfabMacroKey75"
        Me.UcfabMacroKey75.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey75.TabIndex = 158
        Me.UcfabMacroKey75.Tag = "176"
        'UcfabMacroKey76
        Me.UcfabMacroKey76.Location = New System.Drawing.Point(13, 421)
        Me.UcfabMacroKey76.Name = "UcfabMacroKey76"
        Me.UcfabMacroKey76.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey76.TabIndex = 157
        Me.UcfabMacroKey76.Tag = "177"
        'UcfabMacroKey77
        Me.UcfabMacroKey77.Location = New System.Drawing.Point(13, 393)
        Me.UcfabMacroKey77.Name = "UcfabMacroKey77"
        Me.UcfabMacroKey77.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey77.TabIndex = 156
        Me.UcfabMacroKey77.Tag = "178"
        'UcfabMacroKey78
        Me.UcfabMacroKey78.Location = New System.Drawing.Point(13, 366)
        Me.UcfabMacroKey78.Name = "UcfabMacroKey78"
        Me.UcfabMacroKey78.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey78.TabIndex = 155
        Me.UcfabMacroKey78.Tag = "179"
        'UcfabMacroKey79
        Me.UcfabMacroKey79.Location = New System.Drawing.Point(13, 338)
        Me.UcfabMacroKey79.Name = "UcfabMacroKey79"
        Me.UcfabMacroKey79.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey79.TabIndex = 154
        Me.UcfabMacroKey79.Tag = "180"
        'UcfabMacroKey80
        Me.UcfabMacroKey80.Location = New System.Drawing.Point(13, 310)
        Me.UcfabMacroKey80.Name = "UcfabMacroKey80"
        Me.UcfabMacroKey80.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey80.TabIndex = 153
        Me.UcfabMacroKey80.Tag = "181"
        'UcfabMacroKey81
        Me.UcfabMacroKey81.Location = New System.Drawing.Point(13, 283)
        Me.UcfabMacroKey81.Name = "UcfabMacroKey81"
        Me.UcfabMacroKey81.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey81.TabIndex = 152
        Me.UcfabMacroKey81.Tag = "182"
        'UcfabMacroKey82
        Me.UcfabMacroKey82.Location = New System.Drawing.Point(13, 255)
        Me.UcfabMacroKey82.Name = "UcfabMacroKey82"
        Me.UcfabMacroKey82.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey82.TabIndex = 151
        Me.UcfabMacroKey82.Tag = "183"
        'UcfabMacroKey83
        Me.UcfabMacroKey83.Location = New System.Drawing.Point(13, 227)
        Me.UcfabMacroKey83.Name = "UcfabMacroKey83"
        Me.UcfabMacroKey83.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey83.TabIndex = 150
        Me.UcfabMacroKey83.Tag = "184"
        'UcfabMacroKey84
        Me.UcfabMacroKey84.Location = New System.Drawing.Point(13, 200)
        Me.UcfabMacroKey84.Name = "UcfabMacroKey84"
        Me.UcfabMacroKey84.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey84.TabIndex = 149
        Me.UcfabMacroKey84.Tag = "185"
        'UcfabMacroKey85
        Me.UcfabMacroKey85.Location = New System.Drawing.Point(13, 172)
        Me.UcfabMacroKey85.Name = "UcfabMacroKey85"
        Me.UcfabMacroKey85.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey85.TabIndex = 148
        Me.UcfabMacroKey85.Tag = "184"
        'UcfabMacroKey86
        Me.UcfabMacroKey86.Location = New System.Drawing.Point(13, 144)
        Me.UcfabMacroKey86.Name = "UcfabMacroKey86"
        Me.UcfabMacroKey86.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey86.TabIndex = 147
        Me.UcfabMacroKey86.Tag = "185"
        'UcfabMacroKey87
        Me.UcfabMacroKey87.Location = New System.Drawing.Point(13, 117)
        Me.UcfabMacroKey87.Name = "UcfabMacroKey87"
        Me.UcfabMacroKey87.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey87.TabIndex = 146
        Me.UcfabMacroKey87.Tag = "186"
        'UcfabMacroKey88
        Me.UcfabMacroKey88.Location = New System.Drawing.Point(13, 89)
        Me.UcfabMacroKey88.Name = "UcfabMacroKey88"
        Me.UcfabMacroKey88.Size = New System.Drawing.Size(1077, 29)
        Me.UcfabMacroKey88.TabIndex = 145
        Me.UcfabMacroKey88.Tag = "187"
        'UcfabMacroKey89
        Me.UcfabMacroKey89.Location = New System.Drawing.Point(13, 61)
        Me.UcfabMacroKey89.Name = "UcfabMacroKey89"
        Me.UcfabMacroKey89.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey89.TabIndex = 144
        Me.UcfabMacroKey89.Tag = "188"
        'UcfabMacroKey90
        Me.UcfabMacroKey90.Location = New System.Drawing.Point(13, 33)
        Me.UcfabMacroKey90.Name = "UcfabMacroKey90"
        Me.UcfabMacroKey90.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey90.TabIndex = 143
        Me.UcfabMacroKey90.Tag = "189"
        'tpgMacroKeys4
        Me.tpgMacroKeys4.Controls.Add(Me.Label18)
        Me.tpgMacroKeys4.Controls.Add(Me.Label19)
        Me.tpgMacroKeys4.Controls.Add(Me.Label20)
        Me.tpgMacroKeys4.Controls.Add(Me.Label21)
        Me.tpgMacroKeys4.Controls.Add(Me.Label22)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey91)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey92)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey93)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey94)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey95)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey96)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey97)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey98)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey99)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey100)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey101)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey102)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey103)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey104)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey105)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey106)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey107)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey108)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey109)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey110)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey111)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey112)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey113)
        Me.tpgMacroKeys4.Controls.Add(Me.UcfabMacroKey114)
        Me.tpgMacroKeys4.Location = New System.Drawing.Point(4, 151)
        Me.tpgMacroKeys4.Name = "tpgMacroKeys4"
        Me.tpgMacroKeys4.Size = New System.Drawing.Size(192, 0)
        Me.tpgMacroKeys4.TabIndex = 14
        Me.tpgMacroKeys4.Text = "MacroFuncKey 4"
        Me.tpgMacroKeys4.UseVisualStyleBackColor = True
        'Label18
        Me.Label18.Location = New System.Drawing.Point(815, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(67, 26)
        Me.Label18.TabIndex = 200
        Me.Label18.Text = "4"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label19
        Me.Label19.Location = New System.Drawing.Point(677, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 26)
        Me.Label19.TabIndex = 199
        Me.Label19.Text = "3"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label20
        Me.Label20.Location = New System.Drawing.Point(550, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 26)
        Me.Label20.TabIndex = 198
        Me.Label20.Text = "2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label21
        Me.Label21.Location = New System.Drawing.Point(415, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(67, 26)
        Me.Label21.TabIndex = 197
        Me.Label21.Text = "1"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'Label22
        Me.Label22.Location = New System.Drawing.Point(277, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(67, 26)
        Me.Label22.TabIndex = 196
        Me.Label22.Text = "0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'UcfabMacroKey91
        Me.UcfabMacroKey91.Location = New System.Drawing.Point(13, 670)
        Me.UcfabMacroKey91.Name = "UcfabMacroKey91"
        Me.UcfabMacroKey91.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey91.TabIndex = 195
        Me.UcfabMacroKey91.Tag = "144"
        Me.UcfabMacroKey91.Visible = False
        'UcfabMacroKey92
        Me.UcfabMacroKey92.Location = New System.Drawing.Point(13, 643)
        Me.UcfabMacroKey92.Name = "UcfabMacroKey92"
        Me.UcfabMacroKey92.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey92.TabIndex = 194
        Me.UcfabMacroKey92.Tag = "145"
        Me.UcfabMacroKey92.Visible = False
        'UcfabMacroKey93
        Me.UcfabMacroKey93.Location = New System.Drawing.Point(13, 615)
        Me.UcfabMacroKey93.Name = "UcfabMacroKey93"
        Me.UcfabMacroKey93.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey93.TabIndex = 193
        Me.UcfabMacroKey93.Tag = "146"
        'UcfabMacroKey94
        Me.UcfabMacroKey94.Location = New System.Drawing.Point(13, 587)
        Me.UcfabMacroKey94.Name = "UcfabMacroKey94"
        Me.UcfabMacroKey94.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey94.TabIndex = 192
        Me.UcfabMacroKey94.Tag = "147"
        'UcfabMacroKey95
        Me.UcfabMacroKey95.Location = New System.Drawing.Point(13, 560)
        Me.UcfabMacroKey95.Name = "UcfabMacroKey95"
        Me.UcfabMacroKey95.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey95.TabIndex = 191
        Me.UcfabMacroKey95.Tag = "148"
        'UcfabMacroKey96
        Me.UcfabMacroKey96.Location = New System.Drawing.Point(13, 532)
        Me.UcfabMacroKey96.Name = "UcfabMacroKey96"
        Me.UcfabMacroKey96.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey96.TabIndex = 190
        Me.UcfabMacroKey96.Tag = "149"
        'UcfabMacroKey97
        Me.UcfabMacroKey97.Location = New System.Drawing.Point(13, 504)
        Me.UcfabMacroKey97.Name = "UcfabMacroKey97"
        Me.UcfabMacroKey97.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey97.TabIndex = 189
        Me.UcfabMacroKey97.Tag = "150"
        'UcfabMacroKey98
        Me.UcfabMacroKey98.Location = New System.Drawing.Point(13, 477)
        Me.UcfabMacroKey98.Name = "UcfabMacroKey98"
        Me.UcfabMacroKey98.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey98.TabIndex = 188
        Me.UcfabMacroKey98.Tag = "151"
        'UcfabMacroKey99
        Me.UcfabMacroKey99.Location = New System.Drawing.Point(13, 449)
        Me.UcfabMacroKey99.Name = "UcfabMacroKey99"
        Me.UcfabMacroKey99.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey99.TabIndex = 187
        Me.UcfabMacroKey99.Tag = "152"
        'UcfabMacroKey100
        Me.UcfabMacroKey100.Location = New System.Drawing.Point(13, 421)
        Me.UcfabMacroKey100.Name = "UcfabMacroKey100"
        Me.UcfabMacroKey100.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey100.TabIndex = 186
        Me.UcfabMacroKey100.Tag = "153"
        'UcfabMacroKey101
        Me.UcfabMacroKey101.Location = New System.Drawing.Point(13, 393)
        Me.UcfabMacroKey101.Name = "UcfabMacroKey101"
        Me.UcfabMacroKey101.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey101.TabIndex = 185
        Me.UcfabMacroKey101.Tag = "154"
        'UcfabMacroKey102
        Me.UcfabMacroKey102.Location = New System.Drawing.Point(13, 366)
        Me.UcfabMacroKey102.Name = "UcfabMacroKey102"
        Me.UcfabMacroKey102.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey102.TabIndex = 184
        Me.UcfabMacroKey102.Tag = "155"
        'UcfabMacroKey103
        Me.UcfabMacroKey103.Location = New System.Drawing.Point(13, 338)
        Me.UcfabMacroKey103.Name = "UcfabMacroKey103"
        Me.UcfabMacroKey103.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey103.TabIndex = 183
        Me.UcfabMacroKey103.Tag = "156"
        'UcfabMacroKey104
        Me.UcfabMacroKey104.Location = New System.Drawing.Point(13, 310)
        Me.UcfabMacroKey104.Name = "UcfabMacroKey104"
        Me.UcfabMacroKey104.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey104.TabIndex = 182
        Me.UcfabMacroKey104.Tag = "157"
        'UcfabMacroKey105
        Me.UcfabMacroKey105.Location = New System.Drawing.Point(13, 283)
        Me.UcfabMacroKey105.Name = "UcfabMacroKey105"
        Me.UcfabMacroKey105.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey105.TabIndex = 181
        Me.UcfabMacroKey105.Tag = "158"
        'UcfabMacroKey106
        Me.UcfabMacroKey106.Location = New System.Drawing.Point(13, 255)
        Me.UcfabMacroKey106.Name = "UcfabMacroKey106"
        Me.UcfabMacroKey106.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey106.TabIndex = 180
        Me.UcfabMacroKey106.Tag = "159"
        'UcfabMacroKey107
        Me.UcfabMacroKey107.Location = New System.Drawing.Point(13, 227)
        Me.UcfabMacroKey107.Name = "UcfabMacroKey107"
        Me.UcfabMacroKey107.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey107.TabIndex = 179
        Me.UcfabMacroKey107.Tag = "160"
        'UcfabMacroKey108
        Me.UcfabMacroKey108.Location = New System.Drawing.Point(13, 200)
        Me.UcfabMacroKey108.Name = "UcfabMacroKey108"
        Me.UcfabMacroKey108.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey108.TabIndex = 178
        Me.UcfabMacroKey108.Tag = "161"
        'UcfabMacroKey109
        Me.UcfabMacroKey109.Location = New System.Drawing.Point(13, 172)
        Me.UcfabMacroKey109.Name = "UcfabMacroKey109"
    End Sub
End Class
