Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMatrix2KeysAndMatrix3()
        '
        'UcfabMatrix2Key39
        '
        UcfabMatrix2Key39.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix2Key39.TabIndex = 281
        UcfabMatrix2Key39.Tag = "21"
        '
        'UcfabMatrix2Key40
        '
        UcfabMatrix2Key40.Location = New System.Drawing.Point(86, 148)
        UcfabMatrix2Key40.Name = "UcfabMatrix2Key40"
        UcfabMatrix2Key40.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix2Key40.TabIndex = 280
        UcfabMatrix2Key40.Tag = "20"
        '
        'UcfabMatrix2Key25
        '
        UcfabMatrix2Key25.Location = New System.Drawing.Point(1027, 120)
        UcfabMatrix2Key25.Name = "UcfabMatrix2Key25"
        UcfabMatrix2Key25.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key25.TabIndex = 279
        UcfabMatrix2Key25.Tag = "1F"
        '
        'UcfabMatrix2Key26
        '
        UcfabMatrix2Key26.Location = New System.Drawing.Point(893, 120)
        UcfabMatrix2Key26.Name = "UcfabMatrix2Key26"
        UcfabMatrix2Key26.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key26.TabIndex = 278
        UcfabMatrix2Key26.Tag = "1E"
        '
        'UcfabMatrix2Key27
        '
        UcfabMatrix2Key27.Location = New System.Drawing.Point(758, 120)
        UcfabMatrix2Key27.Name = "UcfabMatrix2Key27"
        UcfabMatrix2Key27.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key27.TabIndex = 277
        UcfabMatrix2Key27.Tag = "1D"
        '
        'UcfabMatrix2Key28
        '
        UcfabMatrix2Key28.Location = New System.Drawing.Point(624, 120)
        UcfabMatrix2Key28.Name = "UcfabMatrix2Key28"
        UcfabMatrix2Key28.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key28.TabIndex = 276
        UcfabMatrix2Key28.Tag = "1C"
        '
        'UcfabMatrix2Key29
        '
        UcfabMatrix2Key29.Location = New System.Drawing.Point(490, 120)
        UcfabMatrix2Key29.Name = "UcfabMatrix2Key29"
        UcfabMatrix2Key29.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key29.TabIndex = 275
        UcfabMatrix2Key29.Tag = "1B"
        '
        'UcfabMatrix2Key30
        '
        UcfabMatrix2Key30.Location = New System.Drawing.Point(355, 120)
        UcfabMatrix2Key30.Name = "UcfabMatrix2Key30"
        UcfabMatrix2Key30.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key30.TabIndex = 274
        UcfabMatrix2Key30.Tag = "1A"
        '
        'UcfabMatrix2Key31
        '
        UcfabMatrix2Key31.Location = New System.Drawing.Point(221, 120)
        UcfabMatrix2Key31.Name = "UcfabMatrix2Key31"
        UcfabMatrix2Key31.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key31.TabIndex = 273
        UcfabMatrix2Key31.Tag = "19"
        '
        'UcfabMatrix2Key32
        '
        UcfabMatrix2Key32.Location = New System.Drawing.Point(86, 120)
        UcfabMatrix2Key32.Name = "UcfabMatrix2Key32"
        UcfabMatrix2Key32.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key32.TabIndex = 272
        UcfabMatrix2Key32.Tag = "18"
        '
        'UcfabMatrix2Key17
        '
        UcfabMatrix2Key17.Location = New System.Drawing.Point(1027, 92)
        UcfabMatrix2Key17.Name = "UcfabMatrix2Key17"
        UcfabMatrix2Key17.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key17.TabIndex = 271
        UcfabMatrix2Key17.Tag = "17"
        '
        'UcfabMatrix2Key18
        '
        UcfabMatrix2Key18.Location = New System.Drawing.Point(893, 92)
        UcfabMatrix2Key18.Name = "UcfabMatrix2Key18"
        UcfabMatrix2Key18.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key18.TabIndex = 270
        UcfabMatrix2Key18.Tag = "16"
        '
        'UcfabMatrix2Key19
        '
        UcfabMatrix2Key19.Location = New System.Drawing.Point(758, 92)
        UcfabMatrix2Key19.Name = "UcfabMatrix2Key19"
        UcfabMatrix2Key19.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key19.TabIndex = 269
        UcfabMatrix2Key19.Tag = "15"
        '
        'UcfabMatrix2Key20
        '
        UcfabMatrix2Key20.Location = New System.Drawing.Point(624, 92)
        UcfabMatrix2Key20.Name = "UcfabMatrix2Key20"
        UcfabMatrix2Key20.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key20.TabIndex = 268
        UcfabMatrix2Key20.Tag = "14"
        '
        'UcfabMatrix2Key21
        '
        UcfabMatrix2Key21.Location = New System.Drawing.Point(490, 92)
        UcfabMatrix2Key21.Name = "UcfabMatrix2Key21"
        UcfabMatrix2Key21.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key21.TabIndex = 267
        UcfabMatrix2Key21.Tag = "13"
        '
        'UcfabMatrix2Key22
        '
        UcfabMatrix2Key22.Location = New System.Drawing.Point(355, 92)
        UcfabMatrix2Key22.Name = "UcfabMatrix2Key22"
        UcfabMatrix2Key22.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key22.TabIndex = 266
        UcfabMatrix2Key22.Tag = "12"
        '
        'UcfabMatrix2Key23
        '
        UcfabMatrix2Key23.Location = New System.Drawing.Point(221, 92)
        UcfabMatrix2Key23.Name = "UcfabMatrix2Key23"
        UcfabMatrix2Key23.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key23.TabIndex = 265
        UcfabMatrix2Key23.Tag = "11"
        '
        'UcfabMatrix2Key24
        '
        UcfabMatrix2Key24.Location = New System.Drawing.Point(86, 92)
        UcfabMatrix2Key24.Name = "UcfabMatrix2Key24"
        UcfabMatrix2Key24.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key24.TabIndex = 264
        UcfabMatrix2Key24.Tag = "10"
        '
        'UcfabMatrix2Key9
        '
        UcfabMatrix2Key9.Location = New System.Drawing.Point(1027, 65)
        UcfabMatrix2Key9.Name = "UcfabMatrix2Key9"
        UcfabMatrix2Key9.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix2Key9.TabIndex = 263
        UcfabMatrix2Key9.Tag = "F"
        '
        'UcfabMatrix2Key10
        '
        UcfabMatrix2Key10.Location = New System.Drawing.Point(893, 65)
        UcfabMatrix2Key10.Name = "UcfabMatrix2Key10"
        UcfabMatrix2Key10.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix2Key10.TabIndex = 262
        UcfabMatrix2Key10.Tag = "E"
        '
        'UcfabMatrix2Key11
        '
        UcfabMatrix2Key11.Location = New System.Drawing.Point(758, 65)
        UcfabMatrix2Key11.Name = "UcfabMatrix2Key11"
        UcfabMatrix2Key11.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix2Key11.TabIndex = 261
        UcfabMatrix2Key11.Tag = "D"
        '
        'UcfabMatrix2Key12
        '
        UcfabMatrix2Key12.Location = New System.Drawing.Point(624, 65)
        UcfabMatrix2Key12.Name = "UcfabMatrix2Key12"
        UcfabMatrix2Key12.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix2Key12.TabIndex = 260
        UcfabMatrix2Key12.Tag = "C"
        '
        'UcfabMatrix2Key13
        '
        UcfabMatrix2Key13.Location = New System.Drawing.Point(490, 65)
        UcfabMatrix2Key13.Name = "UcfabMatrix2Key13"
        UcfabMatrix2Key13.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix2Key13.TabIndex = 259
        UcfabMatrix2Key13.Tag = "B"
        '
        'UcfabMatrix2Key14
        '
        UcfabMatrix2Key14.Location = New System.Drawing.Point(355, 65)
        UcfabMatrix2Key14.Name = "UcfabMatrix2Key14"
        UcfabMatrix2Key14.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix2Key14.TabIndex = 258
        UcfabMatrix2Key14.Tag = "A"
        '
        'UcfabMatrix2Key15
        '
        UcfabMatrix2Key15.Location = New System.Drawing.Point(221, 65)
        UcfabMatrix2Key15.Name = "UcfabMatrix2Key15"
        UcfabMatrix2Key15.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix2Key15.TabIndex = 257
        UcfabMatrix2Key15.Tag = "9"
        '
        'UcfabMatrix2Key16
        '
        UcfabMatrix2Key16.Location = New System.Drawing.Point(86, 65)
        UcfabMatrix2Key16.Name = "UcfabMatrix2Key16"
        UcfabMatrix2Key16.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix2Key16.TabIndex = 256
        UcfabMatrix2Key16.Tag = "8"
        '
        'UcfabMatrix2Key8
        '
        UcfabMatrix2Key8.Location = New System.Drawing.Point(1027, 37)
        UcfabMatrix2Key8.Name = "UcfabMatrix2Key8"
        UcfabMatrix2Key8.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key8.TabIndex = 255
        UcfabMatrix2Key8.Tag = "7"
        '
        'UcfabMatrix2Key7
        '
        UcfabMatrix2Key7.Location = New System.Drawing.Point(893, 37)
        UcfabMatrix2Key7.Name = "UcfabMatrix2Key7"
        UcfabMatrix2Key7.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key7.TabIndex = 254
        UcfabMatrix2Key7.Tag = "6"
        '
        'UcfabMatrix2Key6
        '
        UcfabMatrix2Key6.Location = New System.Drawing.Point(758, 37)
        UcfabMatrix2Key6.Name = "UcfabMatrix2Key6"
        UcfabMatrix2Key6.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key6.TabIndex = 253
        UcfabMatrix2Key6.Tag = "5"
        '
        'UcfabMatrix2Key5
        '
        UcfabMatrix2Key5.Location = New System.Drawing.Point(624, 37)
        UcfabMatrix2Key5.Name = "UcfabMatrix2Key5"
        UcfabMatrix2Key5.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key5.TabIndex = 252
        UcfabMatrix2Key5.Tag = "4"
        '
        'UcfabMatrix2Key4
        '
        UcfabMatrix2Key4.Location = New System.Drawing.Point(490, 37)
        UcfabMatrix2Key4.Name = "UcfabMatrix2Key4"
        UcfabMatrix2Key4.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key4.TabIndex = 251
        UcfabMatrix2Key4.Tag = "3"
        '
        'UcfabMatrix2Key3
        '
        UcfabMatrix2Key3.Location = New System.Drawing.Point(355, 37)
        UcfabMatrix2Key3.Name = "UcfabMatrix2Key3"
        UcfabMatrix2Key3.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key3.TabIndex = 250
        UcfabMatrix2Key3.Tag = "2"
        '
        'UcfabMatrix2Key2
        '
        UcfabMatrix2Key2.Location = New System.Drawing.Point(221, 37)
        UcfabMatrix2Key2.Name = "UcfabMatrix2Key2"
        UcfabMatrix2Key2.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix2Key2.TabIndex = 249
        UcfabMatrix2Key2.Tag = "1"
        '
        'UcfabMatrix2Key1
        '
        UcfabMatrix2Key1.Location = New System.Drawing.Point(86, 37)
        UcfabMatrix2Key1.Name = "UcfabMatrix2Key1"
        UcfabMatrix2Key1.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix2Key1.TabIndex = 248
        UcfabMatrix2Key1.Tag = "0"
        '
        'tpgMatrix3
        '
        tpgMatrix3.BackColor = System.Drawing.SystemColors.ControlLightLight
        tpgMatrix3.Controls.Add(btnClearMatrix3)
        tpgMatrix3.Controls.Add(Label252)
        tpgMatrix3.Controls.Add(Label253)
        tpgMatrix3.Controls.Add(Label178)
        tpgMatrix3.Controls.Add(Label179)
        tpgMatrix3.Controls.Add(Label180)
        tpgMatrix3.Controls.Add(Label181)
        tpgMatrix3.Controls.Add(Label182)
        tpgMatrix3.Controls.Add(Label183)
        tpgMatrix3.Controls.Add(Label184)
        tpgMatrix3.Controls.Add(Label185)
        tpgMatrix3.Controls.Add(Label186)
        tpgMatrix3.Controls.Add(Label187)
        tpgMatrix3.Controls.Add(Label188)
        tpgMatrix3.Controls.Add(Label189)
        tpgMatrix3.Controls.Add(Label190)
        tpgMatrix3.Controls.Add(Label191)
        tpgMatrix3.Controls.Add(Label192)
        tpgMatrix3.Controls.Add(Label193)
        tpgMatrix3.Controls.Add(Label194)
        tpgMatrix3.Controls.Add(Label195)
        tpgMatrix3.Controls.Add(Label170)
        tpgMatrix3.Controls.Add(Label171)
        tpgMatrix3.Controls.Add(Label172)
        tpgMatrix3.Controls.Add(Label173)
        tpgMatrix3.Controls.Add(Label174)
        tpgMatrix3.Controls.Add(Label175)
        tpgMatrix3.Controls.Add(Label176)
        tpgMatrix3.Controls.Add(Label177)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key145)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key146)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key147)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key148)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key149)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key150)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key151)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key152)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key153)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key154)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key155)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key156)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key157)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key158)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key159)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key160)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key137)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key138)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key139)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key140)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key141)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key142)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key143)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key144)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key129)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key130)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key131)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key132)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key133)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key134)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key135)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key136)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key121)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key122)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key123)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key124)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key125)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key126)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key127)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key128)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key113)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key114)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key115)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key116)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key117)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key118)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key119)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key120)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key105)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key106)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key107)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key108)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key109)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key110)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key111)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key112)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key97)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key98)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key99)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key100)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key101)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key102)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key103)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key104)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key89)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key90)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key91)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key92)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key93)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key94)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key95)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key96)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key81)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key82)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key83)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key84)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key85)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key86)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key87)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key88)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key73)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key74)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key75)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key76)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key77)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key78)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key79)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key80)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key65)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key66)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key67)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key68)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key69)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key70)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key71)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key72)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key57)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key58)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key59)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key60)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key61)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key62)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key63)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key64)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key49)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key50)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key51)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key52)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key53)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key54)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key55)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key56)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key41)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key42)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key43)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key44)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key45)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key46)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key47)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key48)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key33)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key34)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key35)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key36)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key37)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key38)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key39)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key40)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key25)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key26)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key27)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key28)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key29)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key30)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key31)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key32)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key17)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key18)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key19)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key20)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key21)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key22)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key23)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key24)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key9)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key10)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key11)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key12)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key13)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key14)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key15)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key16)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key8)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key7)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key6)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key5)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key4)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key3)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key2)
        tpgMatrix3.Controls.Add(UcfabMatrix3Key1)
        tpgMatrix3.Location = New System.Drawing.Point(4, 67)
        tpgMatrix3.Name = "tpgMatrix3"
        tpgMatrix3.Size = New System.Drawing.Size(192, 29)
        tpgMatrix3.TabIndex = 4
        tpgMatrix3.Text = "Matrix 3"
        tpgMatrix3.UseVisualStyleBackColor = True
        '
        'btnClearMatrix3
        '
        btnClearMatrix3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        btnClearMatrix3.Location = New System.Drawing.Point(86, 620)
        btnClearMatrix3.Name = "btnClearMatrix3"
        btnClearMatrix3.Size = New System.Drawing.Size(131, 26)
        btnClearMatrix3.TabIndex = 272
        btnClearMatrix3.Text = "Clear Matrix3"
        btnClearMatrix3.UseVisualStyleBackColor = True
        '
        'Label252
        '
        Label252.Location = New System.Drawing.Point(10, 563)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(57, 27)
        Label252.TabIndex = 255
        Label252.Text = "C19"
        Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Label253.Location = New System.Drawing.Point(10, 535)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(57, 27)
        Label253.TabIndex = 254
        Label253.Text = "C18"
        Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Label178.Location = New System.Drawing.Point(10, 508)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(57, 26)
        Label178.TabIndex = 229
        Label178.Text = "C17"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Label179.Location = New System.Drawing.Point(10, 480)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(57, 27)
        Label179.TabIndex = 228
        Label179.Text = "C16"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Label180.Location = New System.Drawing.Point(10, 452)
        Label180.Name = "Label180"
        Label180.Size = New System.Drawing.Size(57, 27)
        Label180.TabIndex = 227
        Label180.Text = "C15"
        Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Label181.Location = New System.Drawing.Point(10, 425)
        Label181.Name = "Label181"
        Label181.Size = New System.Drawing.Size(57, 26)
        Label181.TabIndex = 226
        Label181.Text = "C14"
        Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Label182.Location = New System.Drawing.Point(10, 397)
        Label182.Name = "Label182"
        Label182.Size = New System.Drawing.Size(57, 26)
        Label182.TabIndex = 225
        Label182.Text = "C13"
        Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Label183.Location = New System.Drawing.Point(10, 369)
        Label183.Name = "Label183"
        Label183.Size = New System.Drawing.Size(57, 27)
        Label183.TabIndex = 224
        Label183.Text = "C12"
        Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Label184.Location = New System.Drawing.Point(10, 342)
        Label184.Name = "Label184"
        Label184.Size = New System.Drawing.Size(57, 26)
        Label184.TabIndex = 223
        Label184.Text = "C11"
        Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Label185.Location = New System.Drawing.Point(10, 314)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(57, 26)
        Label185.TabIndex = 222
        Label185.Text = "C10"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Label186.Location = New System.Drawing.Point(10, 286)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(57, 27)
        Label186.TabIndex = 221
        Label186.Text = "C9"
        Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Label187.Location = New System.Drawing.Point(10, 258)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(57, 27)
        Label187.TabIndex = 220
        Label187.Text = "C8"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Label188.Location = New System.Drawing.Point(10, 231)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(57, 26)
        Label188.TabIndex = 219
        Label188.Text = "C7"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Label189.Location = New System.Drawing.Point(10, 203)
        Label189.Name = "Label189"
        Label189.Size = New System.Drawing.Size(57, 27)
        Label189.TabIndex = 218
        Label189.Text = "C6"
        Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Label190.Location = New System.Drawing.Point(10, 175)
        Label190.Name = "Label190"
        Label190.Size = New System.Drawing.Size(57, 27)
        Label190.TabIndex = 217
        Label190.Text = "C5"
        Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Label191.Location = New System.Drawing.Point(10, 148)
        Label191.Name = "Label191"
        Label191.Size = New System.Drawing.Size(57, 26)
        Label191.TabIndex = 216
        Label191.Text = "C4"
        Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Label192.Location = New System.Drawing.Point(10, 120)
        Label192.Name = "Label192"
        Label192.Size = New System.Drawing.Size(57, 27)
        Label192.TabIndex = 215
        Label192.Text = "C3"
        Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Label193.Location = New System.Drawing.Point(10, 92)
        Label193.Name = "Label193"
        Label193.Size = New System.Drawing.Size(57, 27)
        Label193.TabIndex = 214
        Label193.Text = "C2"
        Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Label194.Location = New System.Drawing.Point(10, 65)
        Label194.Name = "Label194"
        Label194.Size = New System.Drawing.Size(57, 26)
        Label194.TabIndex = 213
        Label194.Text = "C1"
        Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Label195.Location = New System.Drawing.Point(10, 37)
        Label195.Name = "Label195"
        Label195.Size = New System.Drawing.Size(57, 26)
        Label195.TabIndex = 212
        Label195.Text = "C0"
        Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Label170.Location = New System.Drawing.Point(1027, 9)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(67, 27)
        Label170.TabIndex = 73
        Label170.Text = "R7"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Label171.Location = New System.Drawing.Point(893, 9)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(67, 27)
        Label171.TabIndex = 72
        Label171.Text = "R6"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Label172.Location = New System.Drawing.Point(758, 9)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(68, 27)
        Label172.TabIndex = 71
        Label172.Text = "R5"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Label173.Location = New System.Drawing.Point(624, 9)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(67, 27)
        Label173.TabIndex = 70
        Label173.Text = "R4"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Label174.Location = New System.Drawing.Point(490, 9)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(67, 27)
        Label174.TabIndex = 69
        Label174.Text = "R3"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Label175.Location = New System.Drawing.Point(355, 9)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(67, 27)
        Label175.TabIndex = 68
        Label175.Text = "R2"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Label176.Location = New System.Drawing.Point(221, 9)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(67, 27)
        Label176.TabIndex = 67
        Label176.Text = "R1"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Label177.Location = New System.Drawing.Point(86, 9)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(68, 27)
        Label177.TabIndex = 66
        Label177.Text = "R0"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix3Key145
        '
        UcfabMatrix3Key145.Location = New System.Drawing.Point(1027, 563)
        UcfabMatrix3Key145.Name = "UcfabMatrix3Key145"
        UcfabMatrix3Key145.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key145.TabIndex = 271
        UcfabMatrix3Key145.Tag = "9F"
        '
        'UcfabMatrix3Key146
        '
        UcfabMatrix3Key146.Location = New System.Drawing.Point(893, 563)
        UcfabMatrix3Key146.Name = "UcfabMatrix3Key146"
        UcfabMatrix3Key146.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key146.TabIndex = 270
        UcfabMatrix3Key146.Tag = "9E"
        '
        'UcfabMatrix3Key147
        '
        UcfabMatrix3Key147.Location = New System.Drawing.Point(758, 563)
        UcfabMatrix3Key147.Name = "UcfabMatrix3Key147"
        UcfabMatrix3Key147.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key147.TabIndex = 269
        UcfabMatrix3Key147.Tag = "9D"
        '
        'UcfabMatrix3Key148
        '
        UcfabMatrix3Key148.Location = New System.Drawing.Point(624, 563)
        UcfabMatrix3Key148.Name = "UcfabMatrix3Key148"
        UcfabMatrix3Key148.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key148.TabIndex = 268
        UcfabMatrix3Key148.Tag = "9C"
        '
        'UcfabMatrix3Key149
        '
        UcfabMatrix3Key149.Location = New System.Drawing.Point(490, 563)
        UcfabMatrix3Key149.Name = "UcfabMatrix3Key149"
        UcfabMatrix3Key149.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key149.TabIndex = 267
        UcfabMatrix3Key149.Tag = "9B"
        '
        'UcfabMatrix3Key150
        '
        UcfabMatrix3Key150.Location = New System.Drawing.Point(355, 563)
        UcfabMatrix3Key150.Name = "UcfabMatrix3Key150"
        UcfabMatrix3Key150.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key150.TabIndex = 266
        UcfabMatrix3Key150.Tag = "9A"
        '
        'UcfabMatrix3Key151
        '
        UcfabMatrix3Key151.Location = New System.Drawing.Point(221, 563)
        UcfabMatrix3Key151.Name = "UcfabMatrix3Key151"
        UcfabMatrix3Key151.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key151.TabIndex = 265
        UcfabMatrix3Key151.Tag = "99"
        '
        'UcfabMatrix3Key152
        '
        UcfabMatrix3Key152.Location = New System.Drawing.Point(86, 563)
        UcfabMatrix3Key152.Name = "UcfabMatrix3Key152"
        UcfabMatrix3Key152.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key152.TabIndex = 264
        UcfabMatrix3Key152.Tag = "98"
        '
        'UcfabMatrix3Key153
        '
        UcfabMatrix3Key153.Location = New System.Drawing.Point(1027, 535)
        UcfabMatrix3Key153.Name = "UcfabMatrix3Key153"
        UcfabMatrix3Key153.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key153.TabIndex = 263
        UcfabMatrix3Key153.Tag = "97"
        '
        'UcfabMatrix3Key154
        '
        UcfabMatrix3Key154.Location = New System.Drawing.Point(893, 535)
        UcfabMatrix3Key154.Name = "UcfabMatrix3Key154"
        UcfabMatrix3Key154.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key154.TabIndex = 262
        UcfabMatrix3Key154.Tag = "96"
        '
        'UcfabMatrix3Key155
        '
        UcfabMatrix3Key155.Location = New System.Drawing.Point(758, 535)
        UcfabMatrix3Key155.Name = "UcfabMatrix3Key155"
        UcfabMatrix3Key155.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key155.TabIndex = 261
        UcfabMatrix3Key155.Tag = "95"
        '
        'UcfabMatrix3Key156
        '
        UcfabMatrix3Key156.Location = New System.Drawing.Point(624, 535)
        UcfabMatrix3Key156.Name = "UcfabMatrix3Key156"
        UcfabMatrix3Key156.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key156.TabIndex = 260
        UcfabMatrix3Key156.Tag = "94"
        '
        'UcfabMatrix3Key157
        '
        UcfabMatrix3Key157.Location = New System.Drawing.Point(490, 535)
        UcfabMatrix3Key157.Name = "UcfabMatrix3Key157"
        UcfabMatrix3Key157.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key157.TabIndex = 259
        UcfabMatrix3Key157.Tag = "93"
        '
        'UcfabMatrix3Key158
        '
        UcfabMatrix3Key158.Location = New System.Drawing.Point(355, 535)
        UcfabMatrix3Key158.Name = "UcfabMatrix3Key158"
        UcfabMatrix3Key158.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key158.TabIndex = 258
        UcfabMatrix3Key158.Tag = "92"
        '
        'UcfabMatrix3Key159
        '
        UcfabMatrix3Key159.Location = New System.Drawing.Point(221, 535)
        UcfabMatrix3Key159.Name = "UcfabMatrix3Key159"
        UcfabMatrix3Key159.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key159.TabIndex = 257
        UcfabMatrix3Key159.Tag = "91"
        '
        'UcfabMatrix3Key160
        '
        UcfabMatrix3Key160.Location = New System.Drawing.Point(86, 535)
        UcfabMatrix3Key160.Name = "UcfabMatrix3Key160"
        UcfabMatrix3Key160.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key160.TabIndex = 256
        UcfabMatrix3Key160.Tag = "90"
        '
        'UcfabMatrix3Key137
        '
        UcfabMatrix3Key137.Location = New System.Drawing.Point(1027, 508)
        UcfabMatrix3Key137.Name = "UcfabMatrix3Key137"
        UcfabMatrix3Key137.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix3Key137.TabIndex = 253
        UcfabMatrix3Key137.Tag = "8F"
        '
        'UcfabMatrix3Key138
        '
        UcfabMatrix3Key138.Location = New System.Drawing.Point(893, 508)
        UcfabMatrix3Key138.Name = "UcfabMatrix3Key138"
        UcfabMatrix3Key138.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix3Key138.TabIndex = 252
        UcfabMatrix3Key138.Tag = "8E"
        '
        'UcfabMatrix3Key139
        '
        UcfabMatrix3Key139.Location = New System.Drawing.Point(758, 508)
        UcfabMatrix3Key139.Name = "UcfabMatrix3Key139"
        UcfabMatrix3Key139.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix3Key139.TabIndex = 251
        UcfabMatrix3Key139.Tag = "8D"
        '
        'UcfabMatrix3Key140
        '
        UcfabMatrix3Key140.Location = New System.Drawing.Point(624, 508)
        UcfabMatrix3Key140.Name = "UcfabMatrix3Key140"
        UcfabMatrix3Key140.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix3Key140.TabIndex = 250
        UcfabMatrix3Key140.Tag = "8C"
        '
        'UcfabMatrix3Key141
        '
        UcfabMatrix3Key141.Location = New System.Drawing.Point(490, 508)
        UcfabMatrix3Key141.Name = "UcfabMatrix3Key141"
        UcfabMatrix3Key141.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix3Key141.TabIndex = 249
        UcfabMatrix3Key141.Tag = "8B"
        '
        'UcfabMatrix3Key142
        '
        UcfabMatrix3Key142.Location = New System.Drawing.Point(355, 508)
        UcfabMatrix3Key142.Name = "UcfabMatrix3Key142"
        UcfabMatrix3Key142.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix3Key142.TabIndex = 248
        UcfabMatrix3Key142.Tag = "8A"
        '
        'UcfabMatrix3Key143
        '
        UcfabMatrix3Key143.Location = New System.Drawing.Point(221, 508)
        UcfabMatrix3Key143.Name = "UcfabMatrix3Key143"
        UcfabMatrix3Key143.Size = New System.Drawing.Size(134, 27)
        UcfabMatrix3Key143.TabIndex = 247
        UcfabMatrix3Key143.Tag = "89"
        '
        'UcfabMatrix3Key144
        '
        UcfabMatrix3Key144.Location = New System.Drawing.Point(86, 508)
        UcfabMatrix3Key144.Name = "UcfabMatrix3Key144"
        UcfabMatrix3Key144.Size = New System.Drawing.Size(135, 27)
        UcfabMatrix3Key144.TabIndex = 246
        UcfabMatrix3Key144.Tag = "88"
        '
        'UcfabMatrix3Key129
        '
        UcfabMatrix3Key129.Location = New System.Drawing.Point(1027, 480)
        UcfabMatrix3Key129.Name = "UcfabMatrix3Key129"
        UcfabMatrix3Key129.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key129.TabIndex = 245
        UcfabMatrix3Key129.Tag = "87"
        '
        'UcfabMatrix3Key130
        '
        UcfabMatrix3Key130.Location = New System.Drawing.Point(893, 480)
        UcfabMatrix3Key130.Name = "UcfabMatrix3Key130"
        UcfabMatrix3Key130.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key130.TabIndex = 244
        UcfabMatrix3Key130.Tag = "86"
        '
        'UcfabMatrix3Key131
        '
        UcfabMatrix3Key131.Location = New System.Drawing.Point(758, 480)
        UcfabMatrix3Key131.Name = "UcfabMatrix3Key131"
        UcfabMatrix3Key131.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key131.TabIndex = 243
        UcfabMatrix3Key131.Tag = "85"
        '
        'UcfabMatrix3Key132
        '
        UcfabMatrix3Key132.Location = New System.Drawing.Point(624, 480)
        UcfabMatrix3Key132.Name = "UcfabMatrix3Key132"
        UcfabMatrix3Key132.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key132.TabIndex = 242
        UcfabMatrix3Key132.Tag = "84"
        '
        'UcfabMatrix3Key133
        '
        UcfabMatrix3Key133.Location = New System.Drawing.Point(490, 480)
        UcfabMatrix3Key133.Name = "UcfabMatrix3Key133"
        UcfabMatrix3Key133.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key133.TabIndex = 241
        UcfabMatrix3Key133.Tag = "83"
        '
        'UcfabMatrix3Key134
        '
        UcfabMatrix3Key134.Location = New System.Drawing.Point(355, 480)
        UcfabMatrix3Key134.Name = "UcfabMatrix3Key134"
        UcfabMatrix3Key134.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key134.TabIndex = 240
        UcfabMatrix3Key134.Tag = "82"
        '
        'UcfabMatrix3Key135
        '
        UcfabMatrix3Key135.Location = New System.Drawing.Point(221, 480)
        UcfabMatrix3Key135.Name = "UcfabMatrix3Key135"
        UcfabMatrix3Key135.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key135.TabIndex = 239
        UcfabMatrix3Key135.Tag = "81"
        '
        'UcfabMatrix3Key136
        '
        UcfabMatrix3Key136.Location = New System.Drawing.Point(86, 480)
        UcfabMatrix3Key136.Name = "UcfabMatrix3Key136"
        UcfabMatrix3Key136.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key136.TabIndex = 238
        UcfabMatrix3Key136.Tag = "80"
        '
        'UcfabMatrix3Key121
        '
        UcfabMatrix3Key121.Location = New System.Drawing.Point(1027, 452)
        UcfabMatrix3Key121.Name = "UcfabMatrix3Key121"
        UcfabMatrix3Key121.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key121.TabIndex = 237
        UcfabMatrix3Key121.Tag = "7F"
        '
        'UcfabMatrix3Key122
        '
        UcfabMatrix3Key122.Location = New System.Drawing.Point(893, 452)
        UcfabMatrix3Key122.Name = "UcfabMatrix3Key122"
        UcfabMatrix3Key122.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key122.TabIndex = 236
        UcfabMatrix3Key122.Tag = "7E"
        '
        'UcfabMatrix3Key123
        '
        UcfabMatrix3Key123.Location = New System.Drawing.Point(758, 452)
        UcfabMatrix3Key123.Name = "UcfabMatrix3Key123"
        UcfabMatrix3Key123.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key123.TabIndex = 235
        UcfabMatrix3Key123.Tag = "7D"
        '
        'UcfabMatrix3Key124
        '
        UcfabMatrix3Key124.Location = New System.Drawing.Point(624, 452)
        UcfabMatrix3Key124.Name = "UcfabMatrix3Key124"
        UcfabMatrix3Key124.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key124.TabIndex = 234
        UcfabMatrix3Key124.Tag = "7C"
        '
        'UcfabMatrix3Key125
        '
        UcfabMatrix3Key125.Location = New System.Drawing.Point(490, 452)
        UcfabMatrix3Key125.Name = "UcfabMatrix3Key125"
        UcfabMatrix3Key125.Size = New System.Drawing.Size(134, 28)
        UcfabMatrix3Key125.TabIndex = 233
        UcfabMatrix3Key125.Tag = "7B"
        '
        'UcfabMatrix3Key126
        '
        UcfabMatrix3Key126.Location = New System.Drawing.Point(355, 452)
        UcfabMatrix3Key126.Name = "UcfabMatrix3Key126"
        UcfabMatrix3Key126.Size = New System.Drawing.Size(135, 28)
        UcfabMatrix3Key126.TabIndex = 232
        UcfabMatrix3Key126.Tag = "7A"
        '
        'UcfabMatrix3Key127
        '
        UcfabMatrix3Key127.Location = New System.Drawing.Point(221, 452)
        UcfabMatrix3Key127.Name = "UcfabMatrix3Key127"
    End Sub

End Class
