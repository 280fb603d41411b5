Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMatrix1()
        Me.tpgMatrix1.Controls.Add(Me.Label126)
        Me.tpgMatrix1.Controls.Add(Me.Label127)
        Me.tpgMatrix1.Controls.Add(Me.Label128)
        Me.tpgMatrix1.Controls.Add(Me.Label129)
        Me.tpgMatrix1.Controls.Add(Me.Label130)
        Me.tpgMatrix1.Controls.Add(Me.Label131)
        Me.tpgMatrix1.Controls.Add(Me.Label132)
        Me.tpgMatrix1.Controls.Add(Me.Label133)
        Me.tpgMatrix1.Controls.Add(Me.Label134)
        Me.tpgMatrix1.Controls.Add(Me.Label135)
        Me.tpgMatrix1.Controls.Add(Me.Label136)
        Me.tpgMatrix1.Controls.Add(Me.Label137)
        Me.tpgMatrix1.Controls.Add(Me.Label138)
        Me.tpgMatrix1.Controls.Add(Me.Label139)
        Me.tpgMatrix1.Controls.Add(Me.Label140)
        Me.tpgMatrix1.Controls.Add(Me.Label141)
        Me.tpgMatrix1.Controls.Add(Me.Label142)
        Me.tpgMatrix1.Controls.Add(Me.Label143)
        Me.tpgMatrix1.Controls.Add(Me.Label118)
        Me.tpgMatrix1.Controls.Add(Me.Label119)
        Me.tpgMatrix1.Controls.Add(Me.Label120)
        Me.tpgMatrix1.Controls.Add(Me.Label121)
        Me.tpgMatrix1.Controls.Add(Me.Label122)
        Me.tpgMatrix1.Controls.Add(Me.Label123)
        Me.tpgMatrix1.Controls.Add(Me.Label124)
        Me.tpgMatrix1.Controls.Add(Me.Label125)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key145)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key146)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key147)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key148)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key149)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key150)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key151)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key152)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key153)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key154)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key155)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key156)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key157)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key158)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key159)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key160)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key137)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key138)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key139)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key140)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key141)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key142)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key143)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key144)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key129)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key130)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key131)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key132)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key133)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key134)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key135)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key136)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key121)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key122)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key123)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key124)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key125)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key126)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key127)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key128)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key113)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key114)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key115)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key116)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key117)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key118)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key119)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key120)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key105)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key106)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key107)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key108)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key109)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key110)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key111)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key112)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key97)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key98)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key99)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key100)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key101)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key102)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key103)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key104)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key89)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key90)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key91)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key92)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key93)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key94)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key95)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key96)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key81)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key82)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key83)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key84)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key85)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key86)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key87)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key88)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key73)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key74)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key75)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key76)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key77)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key78)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key79)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key80)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key65)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key66)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key67)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key68)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key69)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key70)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key71)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key72)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key57)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key58)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key59)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key60)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key61)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key62)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key63)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key64)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key49)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key50)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key51)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key52)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key53)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key54)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key55)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key56)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key41)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key42)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key43)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key44)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key45)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key46)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key47)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key48)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key33)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key34)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key35)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key36)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key37)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key38)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key39)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key40)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key25)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key26)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key27)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key28)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key29)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key30)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key31)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key32)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key17)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key18)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key19)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key20)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key21)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key22)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key23)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key24)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key9)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key10)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key11)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key12)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key13)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key14)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key15)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key16)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key8)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key7)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key6)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key5)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key4)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key3)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key2)
        Me.tpgMatrix1.Controls.Add(Me.UcfabMatrix1Key1)
        Me.tpgMatrix1.Location = New System.Drawing.Point(4, 46)
        Me.tpgMatrix1.Name = "tpgMatrix1"
        Me.tpgMatrix1.Size = New System.Drawing.Size(192, 50)
        Me.tpgMatrix1.TabIndex = 2
        Me.tpgMatrix1.Text = "Matrix 1"
        Me.tpgMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix1
        '
        Me.btnClearMatrix1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix1.Location = New System.Drawing.Point(86, 620)
        Me.btnClearMatrix1.Name = "btnClearMatrix1"
        Me.btnClearMatrix1.Size = New System.Drawing.Size(131, 26)
        Me.btnClearMatrix1.TabIndex = 392
        Me.btnClearMatrix1.Text = "Clear Matrix1"
        Me.btnClearMatrix1.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.Location = New System.Drawing.Point(10, 563)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(57, 27)
        Me.Label247.TabIndex = 375
        Me.Label247.Text = "C19"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.Location = New System.Drawing.Point(10, 535)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(57, 27)
        Me.Label249.TabIndex = 374
        Me.Label249.Text = "C18"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(10, 508)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(57, 26)
        Me.Label126.TabIndex = 229
        Me.Label126.Text = "C17"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(10, 480)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(57, 27)
        Me.Label127.TabIndex = 228
        Me.Label127.Text = "C16"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(10, 452)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(57, 27)
        Me.Label128.TabIndex = 227
        Me.Label128.Text = "C15"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(10, 425)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(57, 26)
        Me.Label129.TabIndex = 226
        Me.Label129.Text = "C14"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(10, 397)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(57, 26)
        Me.Label130.TabIndex = 225
        Me.Label130.Text = "C13"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(10, 369)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(57, 27)
        Me.Label131.TabIndex = 224
        Me.Label131.Text = "C12"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(10, 342)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(57, 26)
        Me.Label132.TabIndex = 223
        Me.Label132.Text = "C11"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(10, 314)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(57, 26)
        Me.Label133.TabIndex = 222
        Me.Label133.Text = "C10"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(10, 286)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(57, 27)
        Me.Label134.TabIndex = 221
        Me.Label134.Text = "C9"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(10, 258)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(57, 27)
        Me.Label135.TabIndex = 220
        Me.Label135.Text = "C8"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(10, 231)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(57, 26)
        Me.Label136.TabIndex = 219
        Me.Label136.Text = "C7"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(10, 203)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(57, 27)
        Me.Label137.TabIndex = 218
        Me.Label137.Text = "C6"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(10, 175)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(57, 27)
        Me.Label138.TabIndex = 217
        Me.Label138.Text = "C5"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(10, 148)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(57, 26)
        Me.Label139.TabIndex = 216
        Me.Label139.Text = "C4"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(10, 120)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(57, 27)
        Me.Label140.TabIndex = 215
        Me.Label140.Text = "C3"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(10, 92)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(57, 27)
        Me.Label141.TabIndex = 214
        Me.Label141.Text = "C2"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(10, 65)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(57, 26)
        Me.Label142.TabIndex = 213
        Me.Label142.Text = "C1"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(10, 37)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(57, 26)
        Me.Label143.TabIndex = 212
        Me.Label143.Text = "C0"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(1027, 9)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(67, 27)
        Me.Label118.TabIndex = 57
        Me.Label118.Text = "R7"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(893, 9)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(67, 27)
        Me.Label119.TabIndex = 56
        Me.Label119.Text = "R6"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(758, 9)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(68, 27)
        Me.Label120.TabIndex = 55
        Me.Label120.Text = "R5"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(624, 9)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(67, 27)
        Me.Label121.TabIndex = 54
        Me.Label121.Text = "R4"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(490, 9)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(67, 27)
        Me.Label122.TabIndex = 53
        Me.Label122.Text = "R3"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(355, 9)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(67, 27)
        Me.Label123.TabIndex = 52
        Me.Label123.Text = "R2"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(221, 9)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(67, 27)
        Me.Label124.TabIndex = 51
        Me.Label124.Text = "R1"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(86, 9)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(68, 27)
        Me.Label125.TabIndex = 50
        Me.Label125.Text = "R0"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix1Key145
        '
        Me.UcfabMatrix1Key145.Location = New System.Drawing.Point(1027, 563)
        Me.UcfabMatrix1Key145.Name = "UcfabMatrix1Key145"
        Me.UcfabMatrix1Key145.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key145.TabIndex = 391
        Me.UcfabMatrix1Key145.Tag = "9F"
        '
        'UcfabMatrix1Key146
        '
        Me.UcfabMatrix1Key146.Location = New System.Drawing.Point(893, 563)
        Me.UcfabMatrix1Key146.Name = "UcfabMatrix1Key146"
        Me.UcfabMatrix1Key146.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key146.TabIndex = 390
        Me.UcfabMatrix1Key146.Tag = "9E"
        '
        'UcfabMatrix1Key147
        '
        Me.UcfabMatrix1Key147.Location = New System.Drawing.Point(758, 563)
        Me.UcfabMatrix1Key147.Name = "UcfabMatrix1Key147"
        Me.UcfabMatrix1Key147.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key147.TabIndex = 389
        Me.UcfabMatrix1Key147.Tag = "9D"
        '
        'UcfabMatrix1Key148
        '
        Me.UcfabMatrix1Key148.Location = New System.Drawing.Point(624, 563)
        Me.UcfabMatrix1Key148.Name = "UcfabMatrix1Key148"
        Me.UcfabMatrix1Key148.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key148.TabIndex = 388
        Me.UcfabMatrix1Key148.Tag = "9C"
        '
        'UcfabMatrix1Key149
        '
        Me.UcfabMatrix1Key149.Location = New System.Drawing.Point(490, 563)
        Me.UcfabMatrix1Key149.Name = "UcfabMatrix1Key149"
        Me.UcfabMatrix1Key149.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key149.TabIndex = 387
        Me.UcfabMatrix1Key149.Tag = "9B"
        '
        'UcfabMatrix1Key150
        '
        Me.UcfabMatrix1Key150.Location = New System.Drawing.Point(355, 563)
        Me.UcfabMatrix1Key150.Name = "UcfabMatrix1Key150"
        Me.UcfabMatrix1Key150.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key150.TabIndex = 386
        Me.UcfabMatrix1Key150.Tag = "9A"
        '
        'UcfabMatrix1Key151
        '
        Me.UcfabMatrix1Key151.Location = New System.Drawing.Point(221, 563)
        Me.UcfabMatrix1Key151.Name = "UcfabMatrix1Key151"
        Me.UcfabMatrix1Key151.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key151.TabIndex = 385
        Me.UcfabMatrix1Key151.Tag = "99"
        '
        'UcfabMatrix1Key152
        '
        Me.UcfabMatrix1Key152.Location = New System.Drawing.Point(86, 563)
        Me.UcfabMatrix1Key152.Name = "UcfabMatrix1Key152"
        Me.UcfabMatrix1Key152.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key152.TabIndex = 384
        Me.UcfabMatrix1Key152.Tag = "98"
        '
        'UcfabMatrix1Key153
        '
        Me.UcfabMatrix1Key153.Location = New System.Drawing.Point(1027, 535)
        Me.UcfabMatrix1Key153.Name = "UcfabMatrix1Key153"
        Me.UcfabMatrix1Key153.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key153.TabIndex = 383
        Me.UcfabMatrix1Key153.Tag = "97"
        '
        'UcfabMatrix1Key154
        '
        Me.UcfabMatrix1Key154.Location = New System.Drawing.Point(893, 535)
        Me.UcfabMatrix1Key154.Name = "UcfabMatrix1Key154"
        Me.UcfabMatrix1Key154.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key154.TabIndex = 382
        Me.UcfabMatrix1Key154.Tag = "96"
        '
        'UcfabMatrix1Key155
        '
        Me.UcfabMatrix1Key155.Location = New System.Drawing.Point(758, 535)
        Me.UcfabMatrix1Key155.Name = "UcfabMatrix1Key155"
        Me.UcfabMatrix1Key155.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key155.TabIndex = 381
        Me.UcfabMatrix1Key155.Tag = "95"
        '
        'UcfabMatrix1Key156
        '
        Me.UcfabMatrix1Key156.Location = New System.Drawing.Point(624, 535)
        Me.UcfabMatrix1Key156.Name = "UcfabMatrix1Key156"
        Me.UcfabMatrix1Key156.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key156.TabIndex = 380
        Me.UcfabMatrix1Key156.Tag = "94"
        '
        'UcfabMatrix1Key157
        '
        Me.UcfabMatrix1Key157.Location = New System.Drawing.Point(490, 535)
        Me.UcfabMatrix1Key157.Name = "UcfabMatrix1Key157"
        Me.UcfabMatrix1Key157.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key157.TabIndex = 379
        Me.UcfabMatrix1Key157.Tag = "93"
        '
        'UcfabMatrix1Key158
        '
        Me.UcfabMatrix1Key158.Location = New System.Drawing.Point(355, 535)
        Me.UcfabMatrix1Key158.Name = "UcfabMatrix1Key158"
        Me.UcfabMatrix1Key158.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key158.TabIndex = 378
        Me.UcfabMatrix1Key158.Tag = "92"
        '
        'UcfabMatrix1Key159
        '
        Me.UcfabMatrix1Key159.Location = New System.Drawing.Point(221, 535)
        Me.UcfabMatrix1Key159.Name = "UcfabMatrix1Key159"
        Me.UcfabMatrix1Key159.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key159.TabIndex = 377
        Me.UcfabMatrix1Key159.Tag = "91"
        '
        'UcfabMatrix1Key160
        '
        Me.UcfabMatrix1Key160.Location = New System.Drawing.Point(86, 535)
        Me.UcfabMatrix1Key160.Name = "UcfabMatrix1Key160"
        Me.UcfabMatrix1Key160.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key160.TabIndex = 376
        Me.UcfabMatrix1Key160.Tag = "90"
        '
        'UcfabMatrix1Key137
        '
        Me.UcfabMatrix1Key137.Location = New System.Drawing.Point(1027, 508)
        Me.UcfabMatrix1Key137.Name = "UcfabMatrix1Key137"
        Me.UcfabMatrix1Key137.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key137.TabIndex = 373
        Me.UcfabMatrix1Key137.Tag = "8F"
        '
        'UcfabMatrix1Key138
        '
        Me.UcfabMatrix1Key138.Location = New System.Drawing.Point(893, 508)
        Me.UcfabMatrix1Key138.Name = "UcfabMatrix1Key138"
        Me.UcfabMatrix1Key138.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key138.TabIndex = 372
        Me.UcfabMatrix1Key138.Tag = "8E"
        '
        'UcfabMatrix1Key139
        '
        Me.UcfabMatrix1Key139.Location = New System.Drawing.Point(758, 508)
        Me.UcfabMatrix1Key139.Name = "UcfabMatrix1Key139"
        Me.UcfabMatrix1Key139.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key139.TabIndex = 371
        Me.UcfabMatrix1Key139.Tag = "8D"
        '
        'UcfabMatrix1Key140
        '
        Me.UcfabMatrix1Key140.Location = New System.Drawing.Point(624, 508)
        Me.UcfabMatrix1Key140.Name = "UcfabMatrix1Key140"
        Me.UcfabMatrix1Key140.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key140.TabIndex = 370
        Me.UcfabMatrix1Key140.Tag = "8C"
        '
        'UcfabMatrix1Key141
        '
        Me.UcfabMatrix1Key141.Location = New System.Drawing.Point(490, 508)
        Me.UcfabMatrix1Key141.Name = "UcfabMatrix1Key141"
        Me.UcfabMatrix1Key141.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key141.TabIndex = 369
        Me.UcfabMatrix1Key141.Tag = "8B"
        '
        'UcfabMatrix1Key142
        '
        Me.UcfabMatrix1Key142.Location = New System.Drawing.Point(355, 508)
        Me.UcfabMatrix1Key142.Name = "UcfabMatrix1Key142"
        Me.UcfabMatrix1Key142.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key142.TabIndex = 368
        Me.UcfabMatrix1Key142.Tag = "8A"
        '
        'UcfabMatrix1Key143
        '
        Me.UcfabMatrix1Key143.Location = New System.Drawing.Point(221, 508)
        Me.UcfabMatrix1Key143.Name = "UcfabMatrix1Key143"
        Me.UcfabMatrix1Key143.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key143.TabIndex = 367
        Me.UcfabMatrix1Key143.Tag = "89"
        '
        'UcfabMatrix1Key144
        '
        Me.UcfabMatrix1Key144.Location = New System.Drawing.Point(86, 508)
        Me.UcfabMatrix1Key144.Name = "UcfabMatrix1Key144"
        Me.UcfabMatrix1Key144.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key144.TabIndex = 366
        Me.UcfabMatrix1Key144.Tag = "88"
        '
        'UcfabMatrix1Key129
        '
        Me.UcfabMatrix1Key129.Location = New System.Drawing.Point(1027, 480)
        Me.UcfabMatrix1Key129.Name = "UcfabMatrix1Key129"
        Me.UcfabMatrix1Key129.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key129.TabIndex = 365
        Me.UcfabMatrix1Key129.Tag = "87"
        '
        'UcfabMatrix1Key130
        '
        Me.UcfabMatrix1Key130.Location = New System.Drawing.Point(893, 480)
        Me.UcfabMatrix1Key130.Name = "UcfabMatrix1Key130"
        Me.UcfabMatrix1Key130.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key130.TabIndex = 364
        Me.UcfabMatrix1Key130.Tag = "86"
        '
        'UcfabMatrix1Key131
        '
        Me.UcfabMatrix1Key131.Location = New System.Drawing.Point(758, 480)
        Me.UcfabMatrix1Key131.Name = "UcfabMatrix1Key131"
        Me.UcfabMatrix1Key131.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key131.TabIndex = 363
        Me.UcfabMatrix1Key131.Tag = "85"
        '
        'UcfabMatrix1Key132
        '
        Me.UcfabMatrix1Key132.Location = New System.Drawing.Point(624, 480)
        Me.UcfabMatrix1Key132.Name = "UcfabMatrix1Key132"
        Me.UcfabMatrix1Key132.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key132.TabIndex = 362
        Me.UcfabMatrix1Key132.Tag = "84"
        '
        'UcfabMatrix1Key133
        '
        Me.UcfabMatrix1Key133.Location = New System.Drawing.Point(490, 480)
        Me.UcfabMatrix1Key133.Name = "UcfabMatrix1Key133"
        Me.UcfabMatrix1Key133.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key133.TabIndex = 361
        Me.UcfabMatrix1Key133.Tag = "83"
        '
        'UcfabMatrix1Key134
        '
        Me.UcfabMatrix1Key134.Location = New System.Drawing.Point(355, 480)
        Me.UcfabMatrix1Key134.Name = "UcfabMatrix1Key134"
        Me.UcfabMatrix1Key134.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key134.TabIndex = 360
        Me.UcfabMatrix1Key134.Tag = "82"
        '
        'UcfabMatrix1Key135
        '
        Me.UcfabMatrix1Key135.Location = New System.Drawing.Point(221, 480)
        Me.UcfabMatrix1Key135.Name = "UcfabMatrix1Key135"
        Me.UcfabMatrix1Key135.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key135.TabIndex = 359
        Me.UcfabMatrix1Key135.Tag = "81"
        '
        'UcfabMatrix1Key136
        '
        Me.UcfabMatrix1Key136.Location = New System.Drawing.Point(86, 480)
        Me.UcfabMatrix1Key136.Name = "UcfabMatrix1Key136"
        Me.UcfabMatrix1Key136.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key136.TabIndex = 358
        Me.UcfabMatrix1Key136.Tag = "80"
        '
        'UcfabMatrix1Key121
        '
        Me.UcfabMatrix1Key121.Location = New System.Drawing.Point(1027, 452)
        Me.UcfabMatrix1Key121.Name = "UcfabMatrix1Key121"
        Me.UcfabMatrix1Key121.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key121.TabIndex = 357
        Me.UcfabMatrix1Key121.Tag = "7F"
        '
        'UcfabMatrix1Key122
        '
        Me.UcfabMatrix1Key122.Location = New System.Drawing.Point(893, 452)
        Me.UcfabMatrix1Key122.Name = "UcfabMatrix1Key122"
        Me.UcfabMatrix1Key122.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key122.TabIndex = 356
        Me.UcfabMatrix1Key122.Tag = "7E"
        '
        'UcfabMatrix1Key123
        '
        Me.UcfabMatrix1Key123.Location = New System.Drawing.Point(758, 452)
        Me.UcfabMatrix1Key123.Name = "UcfabMatrix1Key123"
        Me.UcfabMatrix1Key123.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key123.TabIndex = 355
        Me.UcfabMatrix1Key123.Tag = "7D"
        '
        'UcfabMatrix1Key124
        '
        Me.UcfabMatrix1Key124.Location = New System.Drawing.Point(624, 452)
        Me.UcfabMatrix1Key124.Name = "UcfabMatrix1Key124"
        Me.UcfabMatrix1Key124.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key124.TabIndex = 354
        Me.UcfabMatrix1Key124.Tag = "7C"
        '
        'UcfabMatrix1Key125
        '
        Me.UcfabMatrix1Key125.Location = New System.Drawing.Point(490, 452)
        Me.UcfabMatrix1Key125.Name = "UcfabMatrix1Key125"
        Me.UcfabMatrix1Key125.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key125.TabIndex = 353
        Me.UcfabMatrix1Key125.Tag = "7B"
        '
        'UcfabMatrix1Key126
        '
        Me.UcfabMatrix1Key126.Location = New System.Drawing.Point(355, 452)
        Me.UcfabMatrix1Key126.Name = "UcfabMatrix1Key126"
        Me.UcfabMatrix1Key126.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key126.TabIndex = 352
        Me.UcfabMatrix1Key126.Tag = "7A"
        '
        'UcfabMatrix1Key127
        '
        Me.UcfabMatrix1Key127.Location = New System.Drawing.Point(221, 452)
        Me.UcfabMatrix1Key127.Name = "UcfabMatrix1Key127"
        Me.UcfabMatrix1Key127.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key127.TabIndex = 351
        Me.UcfabMatrix1Key127.Tag = "79"
        '
        'UcfabMatrix1Key128
        '
        Me.UcfabMatrix1Key128.Location = New System.Drawing.Point(86, 452)
        Me.UcfabMatrix1Key128.Name = "UcfabMatrix1Key128"
        Me.UcfabMatrix1Key128.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key128.TabIndex = 350
        Me.UcfabMatrix1Key128.Tag = "78"
        '
        'UcfabMatrix1Key113
        '
        Me.UcfabMatrix1Key113.Location = New System.Drawing.Point(1027, 425)
        Me.UcfabMatrix1Key113.Name = "UcfabMatrix1Key113"
        Me.UcfabMatrix1Key113.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key113.TabIndex = 349
        Me.UcfabMatrix1Key113.Tag = "77"
        '
        'UcfabMatrix1Key114
        '
        Me.UcfabMatrix1Key114.Location = New System.Drawing.Point(893, 425)
        Me.UcfabMatrix1Key114.Name = "UcfabMatrix1Key114"
        Me.UcfabMatrix1Key114.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key114.TabIndex = 348
        Me.UcfabMatrix1Key114.Tag = "76"
        '
        'UcfabMatrix1Key115
        '
        Me.UcfabMatrix1Key115.Location = New System.Drawing.Point(758, 425)
        Me.UcfabMatrix1Key115.Name = "UcfabMatrix1Key115"
        Me.UcfabMatrix1Key115.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key115.TabIndex = 347
        Me.UcfabMatrix1Key115.Tag = "75"
        '
        'UcfabMatrix1Key116
        '
        Me.UcfabMatrix1Key116.Location = New System.Drawing.Point(624, 425)
        Me.UcfabMatrix1Key116.Name = "UcfabMatrix1Key116"
        Me.UcfabMatrix1Key116.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key116.TabIndex = 346
        Me.UcfabMatrix1Key116.Tag = "74"
        '
        'UcfabMatrix1Key117
        '
        Me.UcfabMatrix1Key117.Location = New System.Drawing.Point(490, 425)
        Me.UcfabMatrix1Key117.Name = "UcfabMatrix1Key117"
        Me.UcfabMatrix1Key117.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key117.TabIndex = 345
        Me.UcfabMatrix1Key117.Tag = "73"
        '
        'UcfabMatrix1Key118
        '
        Me.UcfabMatrix1Key118.Location = New System.Drawing.Point(355, 425)
        Me.UcfabMatrix1Key118.Name = "UcfabMatrix1Key118"
        Me.UcfabMatrix1Key118.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key118.TabIndex = 344
        Me.UcfabMatrix1Key118.Tag = "72"
        '
        'UcfabMatrix1Key119
        '
        Me.UcfabMatrix1Key119.Location = New System.Drawing.Point(221, 425)
        Me.UcfabMatrix1Key119.Name = "UcfabMatrix1Key119"
        Me.UcfabMatrix1Key119.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key119.TabIndex = 343
        Me.UcfabMatrix1Key119.Tag = "71"
        '
        'UcfabMatrix1Key120
        '
        Me.UcfabMatrix1Key120.Location = New System.Drawing.Point(86, 425)
        Me.UcfabMatrix1Key120.Name = "UcfabMatrix1Key120"
        Me.UcfabMatrix1Key120.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key120.TabIndex = 342
        Me.UcfabMatrix1Key120.Tag = "70"
        '
        'UcfabMatrix1Key105
        '
        Me.UcfabMatrix1Key105.Location = New System.Drawing.Point(1027, 397)
        Me.UcfabMatrix1Key105.Name = "UcfabMatrix1Key105"
        Me.UcfabMatrix1Key105.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key105.TabIndex = 341
        Me.UcfabMatrix1Key105.Tag = "6F"
        '
        'UcfabMatrix1Key106
        '
        Me.UcfabMatrix1Key106.Location = New System.Drawing.Point(893, 397)
        Me.UcfabMatrix1Key106.Name = "UcfabMatrix1Key106"
        Me.UcfabMatrix1Key106.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key106.TabIndex = 340
        Me.UcfabMatrix1Key106.Tag = "6E"
        '
        'UcfabMatrix1Key107
        '
        Me.UcfabMatrix1Key107.Location = New System.Drawing.Point(758, 397)
        Me.UcfabMatrix1Key107.Name = "UcfabMatrix1Key107"
        Me.UcfabMatrix1Key107.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key107.TabIndex = 339
        Me.UcfabMatrix1Key107.Tag = "6D"
        '
        'UcfabMatrix1Key108
        '
        Me.UcfabMatrix1Key108.Location = New System.Drawing.Point(624, 397)
        Me.UcfabMatrix1Key108.Name = "UcfabMatrix1Key108"
        Me.UcfabMatrix1Key108.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key108.TabIndex = 338
        Me.UcfabMatrix1Key108.Tag = "6C"
        '
        'UcfabMatrix1Key109
        '
        Me.UcfabMatrix1Key109.Location = New System.Drawing.Point(490, 397)
        Me.UcfabMatrix1Key109.Name = "UcfabMatrix1Key109"
        Me.UcfabMatrix1Key109.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key109.TabIndex = 337
        Me.UcfabMatrix1Key109.Tag = "6B"
        '
        'UcfabMatrix1Key110
        '
        Me.UcfabMatrix1Key110.Location = New System.Drawing.Point(355, 397)
        Me.UcfabMatrix1Key110.Name = "UcfabMatrix1Key110"
        Me.UcfabMatrix1Key110.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key110.TabIndex = 336
        Me.UcfabMatrix1Key110.Tag = "6A"
        '
        'UcfabMatrix1Key111
        '
        Me.UcfabMatrix1Key111.Location = New System.Drawing.Point(221, 397)
        Me.UcfabMatrix1Key111.Name = "UcfabMatrix1Key111"
        Me.UcfabMatrix1Key111.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key111.TabIndex = 335
        Me.UcfabMatrix1Key111.Tag = "69"
        '
        'UcfabMatrix1Key112
        '
        Me.UcfabMatrix1Key112.Location = New System.Drawing.Point(86, 397)
        Me.UcfabMatrix1Key112.Name = "UcfabMatrix1Key112"
        Me.UcfabMatrix1Key112.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key112.TabIndex = 334
        Me.UcfabMatrix1Key112.Tag = "68"
        '
        'UcfabMatrix1Key97
        '
        Me.UcfabMatrix1Key97.Location = New System.Drawing.Point(1027, 369)
        Me.UcfabMatrix1Key97.Name = "UcfabMatrix1Key97"
        Me.UcfabMatrix1Key97.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key97.TabIndex = 333
        Me.UcfabMatrix1Key97.Tag = "67"
        '
        'UcfabMatrix1Key98
        '
        Me.UcfabMatrix1Key98.Location = New System.Drawing.Point(893, 369)
        Me.UcfabMatrix1Key98.Name = "UcfabMatrix1Key98"
        Me.UcfabMatrix1Key98.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key98.TabIndex = 332
        Me.UcfabMatrix1Key98.Tag = "66"
        '
        'UcfabMatrix1Key99
        '
        Me.UcfabMatrix1Key99.Location = New System.Drawing.Point(758, 369)
        Me.UcfabMatrix1Key99.Name = "UcfabMatrix1Key99"
        Me.UcfabMatrix1Key99.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key99.TabIndex = 331
        Me.UcfabMatrix1Key99.Tag = "65"
        '
        'UcfabMatrix1Key100
        '
        Me.UcfabMatrix1Key100.Location = New System.Drawing.Point(624, 369)
        Me.UcfabMatrix1Key100.Name = "UcfabMatrix1Key100"
        Me.UcfabMatrix1Key100.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key100.TabIndex = 330
        Me.UcfabMatrix1Key100.Tag = "64"
        '
        'UcfabMatrix1Key101
        '
        Me.UcfabMatrix1Key101.Location = New System.Drawing.Point(490, 369)
        Me.UcfabMatrix1Key101.Name = "UcfabMatrix1Key101"
        Me.UcfabMatrix1Key101.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key101.TabIndex = 329
        Me.UcfabMatrix1Key101.Tag = "63"
        '
        'UcfabMatrix1Key102
        '
        Me.UcfabMatrix1Key102.Location = New System.Drawing.Point(355, 369)
        Me.UcfabMatrix1Key102.Name = "UcfabMatrix1Key102"
        Me.UcfabMatrix1Key102.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key102.TabIndex = 328
        Me.UcfabMatrix1Key102.Tag = "62"
        '
        'UcfabMatrix1Key103
        '
        Me.UcfabMatrix1Key103.Location = New System.Drawing.Point(221, 369)
        Me.UcfabMatrix1Key103.Name = "UcfabMatrix1Key103"
        Me.UcfabMatrix1Key103.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key103.TabIndex = 327
        Me.UcfabMatrix1Key103.Tag = "61"
        '
        'UcfabMatrix1Key104
        '
        Me.UcfabMatrix1Key104.Location = New System.Drawing.Point(86, 369)
        Me.UcfabMatrix1Key104.Name = "UcfabMatrix1Key104"
        Me.UcfabMatrix1Key104.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key104.TabIndex = 326
        Me.UcfabMatrix1Key104.Tag = "60"
        '
        'UcfabMatrix1Key89
        '
        Me.UcfabMatrix1Key89.Location = New System.Drawing.Point(1027, 342)
        Me.UcfabMatrix1Key89.Name = "UcfabMatrix1Key89"
        Me.UcfabMatrix1Key89.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key89.TabIndex = 325
        Me.UcfabMatrix1Key89.Tag = "5F"
        '
        'UcfabMatrix1Key90
        '
        Me.UcfabMatrix1Key90.Location = New System.Drawing.Point(893, 342)
        Me.UcfabMatrix1Key90.Name = "UcfabMatrix1Key90"
        Me.UcfabMatrix1Key90.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key90.TabIndex = 324
        Me.UcfabMatrix1Key90.Tag = "5E"
        '
        'UcfabMatrix1Key91
        '
        Me.UcfabMatrix1Key91.Location = New System.Drawing.Point(758, 342)
        Me.UcfabMatrix1Key91.Name = "UcfabMatrix1Key91"
        Me.UcfabMatrix1Key91.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key91.TabIndex = 323
        Me.UcfabMatrix1Key91.Tag = "5D"
        '
        'UcfabMatrix1Key92
        '
        Me.UcfabMatrix1Key92.Location = New System.Drawing.Point(624, 342)
        Me.UcfabMatrix1Key92.Name = "UcfabMatrix1Key92"
        Me.UcfabMatrix1Key92.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key92.TabIndex = 322
        Me.UcfabMatrix1Key92.Tag = "5C"
        '
        'UcfabMatrix1Key93
        '
        Me.UcfabMatrix1Key93.Location = New System.Drawing.Point(490, 342)
        Me.UcfabMatrix1Key93.Name = "UcfabMatrix1Key93"
        Me.UcfabMatrix1Key93.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key93.TabIndex = 321
        Me.UcfabMatrix1Key93.Tag = "5B"
        '
        'UcfabMatrix1Key94
        '
        Me.UcfabMatrix1Key94.Location = New System.Drawing.Point(355, 342)
        Me.UcfabMatrix1Key94.Name = "UcfabMatrix1Key94"
        Me.UcfabMatrix1Key94.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key94.TabIndex = 320
        Me.UcfabMatrix1Key94.Tag = "5A"
        '
        'UcfabMatrix1Key95
        '
        Me.UcfabMatrix1Key95.Location = New System.Drawing.Point(221, 342)
        Me.UcfabMatrix1Key95.Name = "UcfabMatrix1Key95"
        Me.UcfabMatrix1Key95.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key95.TabIndex = 319
        Me.UcfabMatrix1Key95.Tag = "59"
        '
        'UcfabMatrix1Key96
        '
        Me.UcfabMatrix1Key96.Location = New System.Drawing.Point(86, 342)
        Me.UcfabMatrix1Key96.Name = "UcfabMatrix1Key96"
        Me.UcfabMatrix1Key96.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key96.TabIndex = 318
        Me.UcfabMatrix1Key96.Tag = "58"
        '
        'UcfabMatrix1Key81
        '
        Me.UcfabMatrix1Key81.Location = New System.Drawing.Point(1027, 314)
    End Sub

End Class
