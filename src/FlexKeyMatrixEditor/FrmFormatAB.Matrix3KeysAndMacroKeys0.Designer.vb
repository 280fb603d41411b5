Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMatrix3KeysAndMacroKeys0()
        Me.UcfabMatrix3Key127.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key127.TabIndex = 231
        Me.UcfabMatrix3Key127.Tag = "79"
        '
        'UcfabMatrix3Key128
        '
        Me.UcfabMatrix3Key128.Location = New System.Drawing.Point(86, 452)
        Me.UcfabMatrix3Key128.Name = "UcfabMatrix3Key128"
        Me.UcfabMatrix3Key128.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key128.TabIndex = 230
        Me.UcfabMatrix3Key128.Tag = "78"
        '
        'UcfabMatrix3Key113
        '
        Me.UcfabMatrix3Key113.Location = New System.Drawing.Point(1027, 425)
        Me.UcfabMatrix3Key113.Name = "UcfabMatrix3Key113"
        Me.UcfabMatrix3Key113.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key113.TabIndex = 192
        Me.UcfabMatrix3Key113.Tag = "77"
        '
        'UcfabMatrix3Key114
        '
        Me.UcfabMatrix3Key114.Location = New System.Drawing.Point(893, 425)
        Me.UcfabMatrix3Key114.Name = "UcfabMatrix3Key114"
        Me.UcfabMatrix3Key114.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key114.TabIndex = 191
        Me.UcfabMatrix3Key114.Tag = "76"
        '
        'UcfabMatrix3Key115
        '
        Me.UcfabMatrix3Key115.Location = New System.Drawing.Point(758, 425)
        Me.UcfabMatrix3Key115.Name = "UcfabMatrix3Key115"
        Me.UcfabMatrix3Key115.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key115.TabIndex = 190
        Me.UcfabMatrix3Key115.Tag = "75"
        '
        'UcfabMatrix3Key116
        '
        Me.UcfabMatrix3Key116.Location = New System.Drawing.Point(624, 425)
        Me.UcfabMatrix3Key116.Name = "UcfabMatrix3Key116"
        Me.UcfabMatrix3Key116.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key116.TabIndex = 189
        Me.UcfabMatrix3Key116.Tag = "74"
        '
        'UcfabMatrix3Key117
        '
        Me.UcfabMatrix3Key117.Location = New System.Drawing.Point(490, 425)
        Me.UcfabMatrix3Key117.Name = "UcfabMatrix3Key117"
        Me.UcfabMatrix3Key117.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key117.TabIndex = 188
        Me.UcfabMatrix3Key117.Tag = "73"
        '
        'UcfabMatrix3Key118
        '
        Me.UcfabMatrix3Key118.Location = New System.Drawing.Point(355, 425)
        Me.UcfabMatrix3Key118.Name = "UcfabMatrix3Key118"
        Me.UcfabMatrix3Key118.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key118.TabIndex = 187
        Me.UcfabMatrix3Key118.Tag = "72"
        '
        'UcfabMatrix3Key119
        '
        Me.UcfabMatrix3Key119.Location = New System.Drawing.Point(221, 425)
        Me.UcfabMatrix3Key119.Name = "UcfabMatrix3Key119"
        Me.UcfabMatrix3Key119.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key119.TabIndex = 186
        Me.UcfabMatrix3Key119.Tag = "71"
        '
        'UcfabMatrix3Key120
        '
        Me.UcfabMatrix3Key120.Location = New System.Drawing.Point(86, 425)
        Me.UcfabMatrix3Key120.Name = "UcfabMatrix3Key120"
        Me.UcfabMatrix3Key120.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key120.TabIndex = 185
        Me.UcfabMatrix3Key120.Tag = "70"
        '
        'UcfabMatrix3Key105
        '
        Me.UcfabMatrix3Key105.Location = New System.Drawing.Point(1027, 397)
        Me.UcfabMatrix3Key105.Name = "UcfabMatrix3Key105"
        Me.UcfabMatrix3Key105.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key105.TabIndex = 184
        Me.UcfabMatrix3Key105.Tag = "6F"
        '
        'UcfabMatrix3Key106
        '
        Me.UcfabMatrix3Key106.Location = New System.Drawing.Point(893, 397)
        Me.UcfabMatrix3Key106.Name = "UcfabMatrix3Key106"
        Me.UcfabMatrix3Key106.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key106.TabIndex = 183
        Me.UcfabMatrix3Key106.Tag = "6E"
        '
        'UcfabMatrix3Key107
        '
        Me.UcfabMatrix3Key107.Location = New System.Drawing.Point(758, 397)
        Me.UcfabMatrix3Key107.Name = "UcfabMatrix3Key107"
        Me.UcfabMatrix3Key107.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key107.TabIndex = 182
        Me.UcfabMatrix3Key107.Tag = "6D"
        '
        'UcfabMatrix3Key108
        '
        Me.UcfabMatrix3Key108.Location = New System.Drawing.Point(624, 397)
        Me.UcfabMatrix3Key108.Name = "UcfabMatrix3Key108"
        Me.UcfabMatrix3Key108.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key108.TabIndex = 181
        Me.UcfabMatrix3Key108.Tag = "6C"
        '
        'UcfabMatrix3Key109
        '
        Me.UcfabMatrix3Key109.Location = New System.Drawing.Point(490, 397)
        Me.UcfabMatrix3Key109.Name = "UcfabMatrix3Key109"
        Me.UcfabMatrix3Key109.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key109.TabIndex = 180
        Me.UcfabMatrix3Key109.Tag = "6B"
        '
        'UcfabMatrix3Key110
        '
        Me.UcfabMatrix3Key110.Location = New System.Drawing.Point(355, 397)
        Me.UcfabMatrix3Key110.Name = "UcfabMatrix3Key110"
        Me.UcfabMatrix3Key110.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key110.TabIndex = 179
        Me.UcfabMatrix3Key110.Tag = "6A"
        '
        'UcfabMatrix3Key111
        '
        Me.UcfabMatrix3Key111.Location = New System.Drawing.Point(221, 397)
        Me.UcfabMatrix3Key111.Name = "UcfabMatrix3Key111"
        Me.UcfabMatrix3Key111.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key111.TabIndex = 178
        Me.UcfabMatrix3Key111.Tag = "69"
        '
        'UcfabMatrix3Key112
        '
        Me.UcfabMatrix3Key112.Location = New System.Drawing.Point(86, 397)
        Me.UcfabMatrix3Key112.Name = "UcfabMatrix3Key112"
        Me.UcfabMatrix3Key112.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key112.TabIndex = 177
        Me.UcfabMatrix3Key112.Tag = "68"
        '
        'UcfabMatrix3Key97
        '
        Me.UcfabMatrix3Key97.Location = New System.Drawing.Point(1027, 369)
        Me.UcfabMatrix3Key97.Name = "UcfabMatrix3Key97"
        Me.UcfabMatrix3Key97.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key97.TabIndex = 176
        Me.UcfabMatrix3Key97.Tag = "67"
        '
        'UcfabMatrix3Key98
        '
        Me.UcfabMatrix3Key98.Location = New System.Drawing.Point(893, 369)
        Me.UcfabMatrix3Key98.Name = "UcfabMatrix3Key98"
        Me.UcfabMatrix3Key98.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key98.TabIndex = 175
        Me.UcfabMatrix3Key98.Tag = "66"
        '
        'UcfabMatrix3Key99
        '
        Me.UcfabMatrix3Key99.Location = New System.Drawing.Point(758, 369)
        Me.UcfabMatrix3Key99.Name = "UcfabMatrix3Key99"
        Me.UcfabMatrix3Key99.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key99.TabIndex = 174
        Me.UcfabMatrix3Key99.Tag = "65"
        '
        'UcfabMatrix3Key100
        '
        Me.UcfabMatrix3Key100.Location = New System.Drawing.Point(624, 369)
        Me.UcfabMatrix3Key100.Name = "UcfabMatrix3Key100"
        Me.UcfabMatrix3Key100.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key100.TabIndex = 173
        Me.UcfabMatrix3Key100.Tag = "64"
        '
        'UcfabMatrix3Key101
        '
        Me.UcfabMatrix3Key101.Location = New System.Drawing.Point(490, 369)
        Me.UcfabMatrix3Key101.Name = "UcfabMatrix3Key101"
        Me.UcfabMatrix3Key101.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key101.TabIndex = 172
        Me.UcfabMatrix3Key101.Tag = "63"
        '
        'UcfabMatrix3Key102
        '
        Me.UcfabMatrix3Key102.Location = New System.Drawing.Point(355, 369)
        Me.UcfabMatrix3Key102.Name = "UcfabMatrix3Key102"
        Me.UcfabMatrix3Key102.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key102.TabIndex = 171
        Me.UcfabMatrix3Key102.Tag = "62"
        '
        'UcfabMatrix3Key103
        '
        Me.UcfabMatrix3Key103.Location = New System.Drawing.Point(221, 369)
        Me.UcfabMatrix3Key103.Name = "UcfabMatrix3Key103"
        Me.UcfabMatrix3Key103.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key103.TabIndex = 170
        Me.UcfabMatrix3Key103.Tag = "61"
        '
        'UcfabMatrix3Key104
        '
        Me.UcfabMatrix3Key104.Location = New System.Drawing.Point(86, 369)
        Me.UcfabMatrix3Key104.Name = "UcfabMatrix3Key104"
        Me.UcfabMatrix3Key104.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key104.TabIndex = 169
        Me.UcfabMatrix3Key104.Tag = "60"
        '
        'UcfabMatrix3Key89
        '
        Me.UcfabMatrix3Key89.Location = New System.Drawing.Point(1027, 342)
        Me.UcfabMatrix3Key89.Name = "UcfabMatrix3Key89"
        Me.UcfabMatrix3Key89.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key89.TabIndex = 168
        Me.UcfabMatrix3Key89.Tag = "5F"
        '
        'UcfabMatrix3Key90
        '
        Me.UcfabMatrix3Key90.Location = New System.Drawing.Point(893, 342)
        Me.UcfabMatrix3Key90.Name = "UcfabMatrix3Key90"
        Me.UcfabMatrix3Key90.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key90.TabIndex = 167
        Me.UcfabMatrix3Key90.Tag = "5E"
        '
        'UcfabMatrix3Key91
        '
        Me.UcfabMatrix3Key91.Location = New System.Drawing.Point(758, 342)
        Me.UcfabMatrix3Key91.Name = "UcfabMatrix3Key91"
        Me.UcfabMatrix3Key91.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key91.TabIndex = 166
        Me.UcfabMatrix3Key91.Tag = "5D"
        '
        'UcfabMatrix3Key92
        '
        Me.UcfabMatrix3Key92.Location = New System.Drawing.Point(624, 342)
        Me.UcfabMatrix3Key92.Name = "UcfabMatrix3Key92"
        Me.UcfabMatrix3Key92.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key92.TabIndex = 165
        Me.UcfabMatrix3Key92.Tag = "5C"
        '
        'UcfabMatrix3Key93
        '
        Me.UcfabMatrix3Key93.Location = New System.Drawing.Point(490, 342)
        Me.UcfabMatrix3Key93.Name = "UcfabMatrix3Key93"
        Me.UcfabMatrix3Key93.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key93.TabIndex = 164
        Me.UcfabMatrix3Key93.Tag = "5B"
        '
        'UcfabMatrix3Key94
        '
        Me.UcfabMatrix3Key94.Location = New System.Drawing.Point(355, 342)
        Me.UcfabMatrix3Key94.Name = "UcfabMatrix3Key94"
        Me.UcfabMatrix3Key94.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key94.TabIndex = 163
        Me.UcfabMatrix3Key94.Tag = "5A"
        '
        'UcfabMatrix3Key95
        '
        Me.UcfabMatrix3Key95.Location = New System.Drawing.Point(221, 342)
        Me.UcfabMatrix3Key95.Name = "UcfabMatrix3Key95"
        Me.UcfabMatrix3Key95.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key95.TabIndex = 162
        Me.UcfabMatrix3Key95.Tag = "59"
        '
        'UcfabMatrix3Key96
        '
        Me.UcfabMatrix3Key96.Location = New System.Drawing.Point(86, 342)
        Me.UcfabMatrix3Key96.Name = "UcfabMatrix3Key96"
        Me.UcfabMatrix3Key96.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key96.TabIndex = 161
        Me.UcfabMatrix3Key96.Tag = "58"
        '
        'UcfabMatrix3Key81
        '
        Me.UcfabMatrix3Key81.Location = New System.Drawing.Point(1027, 314)
        Me.UcfabMatrix3Key81.Name = "UcfabMatrix3Key81"
        Me.UcfabMatrix3Key81.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key81.TabIndex = 160
        Me.UcfabMatrix3Key81.Tag = "57"
        '
        'UcfabMatrix3Key82
        '
        Me.UcfabMatrix3Key82.Location = New System.Drawing.Point(893, 314)
        Me.UcfabMatrix3Key82.Name = "UcfabMatrix3Key82"
        Me.UcfabMatrix3Key82.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key82.TabIndex = 159
        Me.UcfabMatrix3Key82.Tag = "56"
        '
        'UcfabMatrix3Key83
        '
        Me.UcfabMatrix3Key83.Location = New System.Drawing.Point(758, 314)
        Me.UcfabMatrix3Key83.Name = "UcfabMatrix3Key83"
        Me.UcfabMatrix3Key83.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key83.TabIndex = 158
        Me.UcfabMatrix3Key83.Tag = "55"
        '
        'UcfabMatrix3Key84
        '
        Me.UcfabMatrix3Key84.Location = New System.Drawing.Point(624, 314)
        Me.UcfabMatrix3Key84.Name = "UcfabMatrix3Key84"
        Me.UcfabMatrix3Key84.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key84.TabIndex = 157
        Me.UcfabMatrix3Key84.Tag = "54"
        '
        'UcfabMatrix3Key85
        '
        Me.UcfabMatrix3Key85.Location = New System.Drawing.Point(490, 314)
        Me.UcfabMatrix3Key85.Name = "UcfabMatrix3Key85"
        Me.UcfabMatrix3Key85.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key85.TabIndex = 156
        Me.UcfabMatrix3Key85.Tag = "53"
        '
        'UcfabMatrix3Key86
        '
        Me.UcfabMatrix3Key86.Location = New System.Drawing.Point(355, 314)
        Me.UcfabMatrix3Key86.Name = "UcfabMatrix3Key86"
        Me.UcfabMatrix3Key86.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key86.TabIndex = 155
        Me.UcfabMatrix3Key86.Tag = "52"
        '
        'UcfabMatrix3Key87
        '
        Me.UcfabMatrix3Key87.Location = New System.Drawing.Point(221, 314)
        Me.UcfabMatrix3Key87.Name = "UcfabMatrix3Key87"
        Me.UcfabMatrix3Key87.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key87.TabIndex = 154
        Me.UcfabMatrix3Key87.Tag = "51"
        '
        'UcfabMatrix3Key88
        '
        Me.UcfabMatrix3Key88.Location = New System.Drawing.Point(86, 314)
        Me.UcfabMatrix3Key88.Name = "UcfabMatrix3Key88"
        Me.UcfabMatrix3Key88.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key88.TabIndex = 153
        Me.UcfabMatrix3Key88.Tag = "50"
        '
        'UcfabMatrix3Key73
        '
        Me.UcfabMatrix3Key73.Location = New System.Drawing.Point(1027, 286)
        Me.UcfabMatrix3Key73.Name = "UcfabMatrix3Key73"
        Me.UcfabMatrix3Key73.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key73.TabIndex = 152
        Me.UcfabMatrix3Key73.Tag = "4F"
        '
        'UcfabMatrix3Key74
        '
        Me.UcfabMatrix3Key74.Location = New System.Drawing.Point(893, 286)
        Me.UcfabMatrix3Key74.Name = "UcfabMatrix3Key74"
        Me.UcfabMatrix3Key74.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key74.TabIndex = 151
        Me.UcfabMatrix3Key74.Tag = "4E"
        '
        'UcfabMatrix3Key75
        '
        Me.UcfabMatrix3Key75.Location = New System.Drawing.Point(758, 286)
        Me.UcfabMatrix3Key75.Name = "UcfabMatrix3Key75"
        Me.UcfabMatrix3Key75.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key75.TabIndex = 150
        Me.UcfabMatrix3Key75.Tag = "4D"
        '
        'UcfabMatrix3Key76
        '
        Me.UcfabMatrix3Key76.Location = New System.Drawing.Point(624, 286)
        Me.UcfabMatrix3Key76.Name = "UcfabMatrix3Key76"
        Me.UcfabMatrix3Key76.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key76.TabIndex = 149
        Me.UcfabMatrix3Key76.Tag = "4C"
        '
        'UcfabMatrix3Key77
        '
        Me.UcfabMatrix3Key77.Location = New System.Drawing.Point(490, 286)
        Me.UcfabMatrix3Key77.Name = "UcfabMatrix3Key77"
        Me.UcfabMatrix3Key77.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key77.TabIndex = 148
        Me.UcfabMatrix3Key77.Tag = "4B"
        '
        'UcfabMatrix3Key78
        '
        Me.UcfabMatrix3Key78.Location = New System.Drawing.Point(355, 286)
        Me.UcfabMatrix3Key78.Name = "UcfabMatrix3Key78"
        Me.UcfabMatrix3Key78.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key78.TabIndex = 147
        Me.UcfabMatrix3Key78.Tag = "4A"
        '
        'UcfabMatrix3Key79
        '
        Me.UcfabMatrix3Key79.Location = New System.Drawing.Point(221, 286)
        Me.UcfabMatrix3Key79.Name = "UcfabMatrix3Key79"
        Me.UcfabMatrix3Key79.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key79.TabIndex = 146
        Me.UcfabMatrix3Key79.Tag = "49"
        '
        'UcfabMatrix3Key80
        '
        Me.UcfabMatrix3Key80.Location = New System.Drawing.Point(86, 286)
        Me.UcfabMatrix3Key80.Name = "UcfabMatrix3Key80"
        Me.UcfabMatrix3Key80.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key80.TabIndex = 145
        Me.UcfabMatrix3Key80.Tag = "48"
        '
        'UcfabMatrix3Key65
        '
        Me.UcfabMatrix3Key65.Location = New System.Drawing.Point(1027, 258)
        Me.UcfabMatrix3Key65.Name = "UcfabMatrix3Key65"
        Me.UcfabMatrix3Key65.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key65.TabIndex = 144
        Me.UcfabMatrix3Key65.Tag = "47"
        '
        'UcfabMatrix3Key66
        '
        Me.UcfabMatrix3Key66.Location = New System.Drawing.Point(893, 258)
        Me.UcfabMatrix3Key66.Name = "UcfabMatrix3Key66"
        Me.UcfabMatrix3Key66.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key66.TabIndex = 143
        Me.UcfabMatrix3Key66.Tag = "46"
        '
        'UcfabMatrix3Key67
        '
        Me.UcfabMatrix3Key67.Location = New System.Drawing.Point(758, 258)
        Me.UcfabMatrix3Key67.Name = "UcfabMatrix3Key67"
        Me.UcfabMatrix3Key67.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key67.TabIndex = 142
        Me.UcfabMatrix3Key67.Tag = "45"
        '
        'UcfabMatrix3Key68
        '
        Me.UcfabMatrix3Key68.Location = New System.Drawing.Point(624, 258)
        Me.UcfabMatrix3Key68.Name = "UcfabMatrix3Key68"
        Me.UcfabMatrix3Key68.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key68.TabIndex = 141
        Me.UcfabMatrix3Key68.Tag = "44"
        '
        'UcfabMatrix3Key69
        '
        Me.UcfabMatrix3Key69.Location = New System.Drawing.Point(490, 258)
        Me.UcfabMatrix3Key69.Name = "UcfabMatrix3Key69"
        Me.UcfabMatrix3Key69.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key69.TabIndex = 140
        Me.UcfabMatrix3Key69.Tag = "43"
        '
        'UcfabMatrix3Key70
        '
        Me.UcfabMatrix3Key70.Location = New System.Drawing.Point(355, 258)
        Me.UcfabMatrix3Key70.Name = "UcfabMatrix3Key70"
        Me.UcfabMatrix3Key70.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key70.TabIndex = 139
        Me.UcfabMatrix3Key70.Tag = "42"
        '
        'UcfabMatrix3Key71
        '
        Me.UcfabMatrix3Key71.Location = New System.Drawing.Point(221, 258)
        Me.UcfabMatrix3Key71.Name = "UcfabMatrix3Key71"
        Me.UcfabMatrix3Key71.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key71.TabIndex = 138
        Me.UcfabMatrix3Key71.Tag = "41"
        '
        'UcfabMatrix3Key72
        '
        Me.UcfabMatrix3Key72.Location = New System.Drawing.Point(86, 258)
        Me.UcfabMatrix3Key72.Name = "UcfabMatrix3Key72"
        Me.UcfabMatrix3Key72.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key72.TabIndex = 137
        Me.UcfabMatrix3Key72.Tag = "40"
        '
        'UcfabMatrix3Key57
        '
        Me.UcfabMatrix3Key57.Location = New System.Drawing.Point(1027, 231)
        Me.UcfabMatrix3Key57.Name = "UcfabMatrix3Key57"
        Me.UcfabMatrix3Key57.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key57.TabIndex = 136
        Me.UcfabMatrix3Key57.Tag = "3F"
        '
        'UcfabMatrix3Key58
        '
        Me.UcfabMatrix3Key58.Location = New System.Drawing.Point(893, 231)
        Me.UcfabMatrix3Key58.Name = "UcfabMatrix3Key58"
        Me.UcfabMatrix3Key58.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key58.TabIndex = 135
        Me.UcfabMatrix3Key58.Tag = "3E"
        '
        'UcfabMatrix3Key59
        '
        Me.UcfabMatrix3Key59.Location = New System.Drawing.Point(758, 231)
        Me.UcfabMatrix3Key59.Name = "UcfabMatrix3Key59"
        Me.UcfabMatrix3Key59.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key59.TabIndex = 134
        Me.UcfabMatrix3Key59.Tag = "3D"
        '
        'UcfabMatrix3Key60
        '
        Me.UcfabMatrix3Key60.Location = New System.Drawing.Point(624, 231)
        Me.UcfabMatrix3Key60.Name = "UcfabMatrix3Key60"
        Me.UcfabMatrix3Key60.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key60.TabIndex = 133
        Me.UcfabMatrix3Key60.Tag = "3C"
        '
        'UcfabMatrix3Key61
        '
        Me.UcfabMatrix3Key61.Location = New System.Drawing.Point(490, 231)
        Me.UcfabMatrix3Key61.Name = "UcfabMatrix3Key61"
        Me.UcfabMatrix3Key61.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key61.TabIndex = 132
        Me.UcfabMatrix3Key61.Tag = "3B"
        '
        'UcfabMatrix3Key62
        '
        Me.UcfabMatrix3Key62.Location = New System.Drawing.Point(355, 231)
        Me.UcfabMatrix3Key62.Name = "UcfabMatrix3Key62"
        Me.UcfabMatrix3Key62.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key62.TabIndex = 131
        Me.UcfabMatrix3Key62.Tag = "3A"
        '
        'UcfabMatrix3Key63
        '
        Me.UcfabMatrix3Key63.Location = New System.Drawing.Point(221, 231)
        Me.UcfabMatrix3Key63.Name = "UcfabMatrix3Key63"
        Me.UcfabMatrix3Key63.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key63.TabIndex = 130
        Me.UcfabMatrix3Key63.Tag = "39"
        '
        'UcfabMatrix3Key64
        '
        Me.UcfabMatrix3Key64.Location = New System.Drawing.Point(86, 231)
        Me.UcfabMatrix3Key64.Name = "UcfabMatrix3Key64"
        Me.UcfabMatrix3Key64.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key64.TabIndex = 129
        Me.UcfabMatrix3Key64.Tag = "38"
        '
        'UcfabMatrix3Key49
        '
        Me.UcfabMatrix3Key49.Location = New System.Drawing.Point(1027, 203)
        Me.UcfabMatrix3Key49.Name = "UcfabMatrix3Key49"
        Me.UcfabMatrix3Key49.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key49.TabIndex = 128
        Me.UcfabMatrix3Key49.Tag = "37"
        '
        'UcfabMatrix3Key50
        '
        Me.UcfabMatrix3Key50.Location = New System.Drawing.Point(893, 203)
        Me.UcfabMatrix3Key50.Name = "UcfabMatrix3Key50"
        Me.UcfabMatrix3Key50.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key50.TabIndex = 127
        Me.UcfabMatrix3Key50.Tag = "36"
        '
        'UcfabMatrix3Key51
        '
        Me.UcfabMatrix3Key51.Location = New System.Drawing.Point(758, 203)
        Me.UcfabMatrix3Key51.Name = "UcfabMatrix3Key51"
        Me.UcfabMatrix3Key51.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key51.TabIndex = 126
        Me.UcfabMatrix3Key51.Tag = "35"
        '
        'UcfabMatrix3Key52
        '
        Me.UcfabMatrix3Key52.Location = New System.Drawing.Point(624, 203)
        Me.UcfabMatrix3Key52.Name = "UcfabMatrix3Key52"
        Me.UcfabMatrix3Key52.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key52.TabIndex = 125
        Me.UcfabMatrix3Key52.Tag = "34"
        '
        'UcfabMatrix3Key53
        '
        Me.UcfabMatrix3Key53.Location = New System.Drawing.Point(490, 203)
        Me.UcfabMatrix3Key53.Name = "UcfabMatrix3Key53"
        Me.UcfabMatrix3Key53.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key53.TabIndex = 124
        Me.UcfabMatrix3Key53.Tag = "33"
        '
        'UcfabMatrix3Key54
        '
        Me.UcfabMatrix3Key54.Location = New System.Drawing.Point(355, 203)
        Me.UcfabMatrix3Key54.Name = "UcfabMatrix3Key54"
        Me.UcfabMatrix3Key54.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key54.TabIndex = 123
        Me.UcfabMatrix3Key54.Tag = "32"
        '
        'UcfabMatrix3Key55
        '
        Me.UcfabMatrix3Key55.Location = New System.Drawing.Point(221, 203)
        Me.UcfabMatrix3Key55.Name = "UcfabMatrix3Key55"
        Me.UcfabMatrix3Key55.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key55.TabIndex = 122
        Me.UcfabMatrix3Key55.Tag = "31"
        '
        'UcfabMatrix3Key56
        '
        Me.UcfabMatrix3Key56.Location = New System.Drawing.Point(86, 203)
        Me.UcfabMatrix3Key56.Name = "UcfabMatrix3Key56"
        Me.UcfabMatrix3Key56.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key56.TabIndex = 121
        Me.UcfabMatrix3Key56.Tag = "30"
        '
        'UcfabMatrix3Key41
        '
        Me.UcfabMatrix3Key41.Location = New System.Drawing.Point(1027, 175)
        Me.UcfabMatrix3Key41.Name = "UcfabMatrix3Key41"
        Me.UcfabMatrix3Key41.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key41.TabIndex = 120
        Me.UcfabMatrix3Key41.Tag = "2F"
        '
        'UcfabMatrix3Key42
        '
        Me.UcfabMatrix3Key42.Location = New System.Drawing.Point(893, 175)
        Me.UcfabMatrix3Key42.Name = "UcfabMatrix3Key42"
        Me.UcfabMatrix3Key42.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key42.TabIndex = 119
        Me.UcfabMatrix3Key42.Tag = "2E"
        '
        'UcfabMatrix3Key43
        '
        Me.UcfabMatrix3Key43.Location = New System.Drawing.Point(758, 175)
        Me.UcfabMatrix3Key43.Name = "UcfabMatrix3Key43"
        Me.UcfabMatrix3Key43.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key43.TabIndex = 118
        Me.UcfabMatrix3Key43.Tag = "2D"
        '
        'UcfabMatrix3Key44
        '
        Me.UcfabMatrix3Key44.Location = New System.Drawing.Point(624, 175)
        Me.UcfabMatrix3Key44.Name = "UcfabMatrix3Key44"
        Me.UcfabMatrix3Key44.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key44.TabIndex = 117
        Me.UcfabMatrix3Key44.Tag = "2C"
        '
        'UcfabMatrix3Key45
        '
        Me.UcfabMatrix3Key45.Location = New System.Drawing.Point(490, 175)
        Me.UcfabMatrix3Key45.Name = "UcfabMatrix3Key45"
        Me.UcfabMatrix3Key45.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key45.TabIndex = 116
        Me.UcfabMatrix3Key45.Tag = "2B"
        '
        'UcfabMatrix3Key46
        '
        Me.UcfabMatrix3Key46.Location = New System.Drawing.Point(355, 175)
        Me.UcfabMatrix3Key46.Name = "UcfabMatrix3Key46"
        Me.UcfabMatrix3Key46.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key46.TabIndex = 115
        Me.UcfabMatrix3Key46.Tag = "2A"
        '
        'UcfabMatrix3Key47
        '
        Me.UcfabMatrix3Key47.Location = New System.Drawing.Point(221, 175)
        Me.UcfabMatrix3Key47.Name = "UcfabMatrix3Key47"
        Me.UcfabMatrix3Key47.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key47.TabIndex = 114
        Me.UcfabMatrix3Key47.Tag = "29"
        '
        'UcfabMatrix3Key48
        '
        Me.UcfabMatrix3Key48.Location = New System.Drawing.Point(86, 175)
        Me.UcfabMatrix3Key48.Name = "UcfabMatrix3Key48"
        Me.UcfabMatrix3Key48.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key48.TabIndex = 113
        Me.UcfabMatrix3Key48.Tag = "28"
        '
        'UcfabMatrix3Key33
        '
        Me.UcfabMatrix3Key33.Location = New System.Drawing.Point(1027, 148)
        Me.UcfabMatrix3Key33.Name = "UcfabMatrix3Key33"
        Me.UcfabMatrix3Key33.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key33.TabIndex = 112
        Me.UcfabMatrix3Key33.Tag = "27"
        '
        'UcfabMatrix3Key34
        '
        Me.UcfabMatrix3Key34.Location = New System.Drawing.Point(893, 148)
        Me.UcfabMatrix3Key34.Name = "UcfabMatrix3Key34"
        Me.UcfabMatrix3Key34.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key34.TabIndex = 111
        Me.UcfabMatrix3Key34.Tag = "26"
        '
        'UcfabMatrix3Key35
        '
        Me.UcfabMatrix3Key35.Location = New System.Drawing.Point(758, 148)
        Me.UcfabMatrix3Key35.Name = "UcfabMatrix3Key35"
        Me.UcfabMatrix3Key35.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key35.TabIndex = 110
        Me.UcfabMatrix3Key35.Tag = "25"
        '
        'UcfabMatrix3Key36
        '
        Me.UcfabMatrix3Key36.Location = New System.Drawing.Point(624, 148)
        Me.UcfabMatrix3Key36.Name = "UcfabMatrix3Key36"
        Me.UcfabMatrix3Key36.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key36.TabIndex = 109
        Me.UcfabMatrix3Key36.Tag = "24"
        '
        'UcfabMatrix3Key37
        '
        Me.UcfabMatrix3Key37.Location = New System.Drawing.Point(490, 148)
        Me.UcfabMatrix3Key37.Name = "UcfabMatrix3Key37"
        Me.UcfabMatrix3Key37.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key37.TabIndex = 108
        Me.UcfabMatrix3Key37.Tag = "23"
        '
        'UcfabMatrix3Key38
        '
        Me.UcfabMatrix3Key38.Location = New System.Drawing.Point(355, 148)
        Me.UcfabMatrix3Key38.Name = "UcfabMatrix3Key38"
        Me.UcfabMatrix3Key38.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key38.TabIndex = 107
        Me.UcfabMatrix3Key38.Tag = "22"
        '
        'UcfabMatrix3Key39
        '
        Me.UcfabMatrix3Key39.Location = New System.Drawing.Point(221, 148)
        Me.UcfabMatrix3Key39.Name = "UcfabMatrix3Key39"
        Me.UcfabMatrix3Key39.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key39.TabIndex = 106
        Me.UcfabMatrix3Key39.Tag = "21"
        '
        'UcfabMatrix3Key40
        '
        Me.UcfabMatrix3Key40.Location = New System.Drawing.Point(86, 148)
        Me.UcfabMatrix3Key40.Name = "UcfabMatrix3Key40"
        Me.UcfabMatrix3Key40.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key40.TabIndex = 105
        Me.UcfabMatrix3Key40.Tag = "20"
        '
        'UcfabMatrix3Key25
        '
        Me.UcfabMatrix3Key25.Location = New System.Drawing.Point(1027, 120)
        Me.UcfabMatrix3Key25.Name = "UcfabMatrix3Key25"
        Me.UcfabMatrix3Key25.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key25.TabIndex = 104
        Me.UcfabMatrix3Key25.Tag = "1F"
        '
        'UcfabMatrix3Key26
        '
        Me.UcfabMatrix3Key26.Location = New System.Drawing.Point(893, 120)
        Me.UcfabMatrix3Key26.Name = "UcfabMatrix3Key26"
        Me.UcfabMatrix3Key26.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key26.TabIndex = 103
        Me.UcfabMatrix3Key26.Tag = "1E"
        '
        'UcfabMatrix3Key27
        '
        Me.UcfabMatrix3Key27.Location = New System.Drawing.Point(758, 120)
        Me.UcfabMatrix3Key27.Name = "UcfabMatrix3Key27"
        Me.UcfabMatrix3Key27.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key27.TabIndex = 102
        Me.UcfabMatrix3Key27.Tag = "1D"
        '
        'UcfabMatrix3Key28
        '
        Me.UcfabMatrix3Key28.Location = New System.Drawing.Point(624, 120)
        Me.UcfabMatrix3Key28.Name = "UcfabMatrix3Key28"
        Me.UcfabMatrix3Key28.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key28.TabIndex = 101
        Me.UcfabMatrix3Key28.Tag = "1C"
        '
        'UcfabMatrix3Key29
        '
        Me.UcfabMatrix3Key29.Location = New System.Drawing.Point(490, 120)
        Me.UcfabMatrix3Key29.Name = "UcfabMatrix3Key29"
        Me.UcfabMatrix3Key29.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key29.TabIndex = 100
        Me.UcfabMatrix3Key29.Tag = "1B"
        '
        'UcfabMatrix3Key30
        '
        Me.UcfabMatrix3Key30.Location = New System.Drawing.Point(355, 120)
        Me.UcfabMatrix3Key30.Name = "UcfabMatrix3Key30"
        Me.UcfabMatrix3Key30.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key30.TabIndex = 99
        Me.UcfabMatrix3Key30.Tag = "1A"
        '
        'UcfabMatrix3Key31
        '
        Me.UcfabMatrix3Key31.Location = New System.Drawing.Point(221, 120)
        Me.UcfabMatrix3Key31.Name = "UcfabMatrix3Key31"
        Me.UcfabMatrix3Key31.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key31.TabIndex = 98
        Me.UcfabMatrix3Key31.Tag = "19"
        '
        'UcfabMatrix3Key32
        '
        Me.UcfabMatrix3Key32.Location = New System.Drawing.Point(86, 120)
        Me.UcfabMatrix3Key32.Name = "UcfabMatrix3Key32"
        Me.UcfabMatrix3Key32.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key32.TabIndex = 97
        Me.UcfabMatrix3Key32.Tag = "18"
        '
        'UcfabMatrix3Key17
        '
        Me.UcfabMatrix3Key17.Location = New System.Drawing.Point(1027, 92)
        Me.UcfabMatrix3Key17.Name = "UcfabMatrix3Key17"
        Me.UcfabMatrix3Key17.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key17.TabIndex = 96
        Me.UcfabMatrix3Key17.Tag = "17"
        '
        'UcfabMatrix3Key18
        '
        Me.UcfabMatrix3Key18.Location = New System.Drawing.Point(893, 92)
        Me.UcfabMatrix3Key18.Name = "UcfabMatrix3Key18"
        Me.UcfabMatrix3Key18.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key18.TabIndex = 95
        Me.UcfabMatrix3Key18.Tag = "16"
        '
        'UcfabMatrix3Key19
        '
        Me.UcfabMatrix3Key19.Location = New System.Drawing.Point(758, 92)
        Me.UcfabMatrix3Key19.Name = "UcfabMatrix3Key19"
        Me.UcfabMatrix3Key19.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key19.TabIndex = 94
        Me.UcfabMatrix3Key19.Tag = "15"
        '
        'UcfabMatrix3Key20
        '
        Me.UcfabMatrix3Key20.Location = New System.Drawing.Point(624, 92)
        Me.UcfabMatrix3Key20.Name = "UcfabMatrix3Key20"
        Me.UcfabMatrix3Key20.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key20.TabIndex = 93
        Me.UcfabMatrix3Key20.Tag = "14"
        '
        'UcfabMatrix3Key21
        '
        Me.UcfabMatrix3Key21.Location = New System.Drawing.Point(490, 92)
        Me.UcfabMatrix3Key21.Name = "UcfabMatrix3Key21"
        Me.UcfabMatrix3Key21.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key21.TabIndex = 92
        Me.UcfabMatrix3Key21.Tag = "13"
        '
        'UcfabMatrix3Key22
        '
        Me.UcfabMatrix3Key22.Location = New System.Drawing.Point(355, 92)
        Me.UcfabMatrix3Key22.Name = "UcfabMatrix3Key22"
        Me.UcfabMatrix3Key22.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key22.TabIndex = 91
        Me.UcfabMatrix3Key22.Tag = "12"
        '
        'UcfabMatrix3Key23
        '
        Me.UcfabMatrix3Key23.Location = New System.Drawing.Point(221, 92)
        Me.UcfabMatrix3Key23.Name = "UcfabMatrix3Key23"
        Me.UcfabMatrix3Key23.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key23.TabIndex = 90
        Me.UcfabMatrix3Key23.Tag = "11"
        '
        'UcfabMatrix3Key24
        '
        Me.UcfabMatrix3Key24.Location = New System.Drawing.Point(86, 92)
        Me.UcfabMatrix3Key24.Name = "UcfabMatrix3Key24"
        Me.UcfabMatrix3Key24.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key24.TabIndex = 89
        Me.UcfabMatrix3Key24.Tag = "10"
        '
        'UcfabMatrix3Key9
        '
        Me.UcfabMatrix3Key9.Location = New System.Drawing.Point(1027, 65)
        Me.UcfabMatrix3Key9.Name = "UcfabMatrix3Key9"
        Me.UcfabMatrix3Key9.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key9.TabIndex = 88
        Me.UcfabMatrix3Key9.Tag = "F"
        '
        'UcfabMatrix3Key10
        '
        Me.UcfabMatrix3Key10.Location = New System.Drawing.Point(893, 65)
        Me.UcfabMatrix3Key10.Name = "UcfabMatrix3Key10"
        Me.UcfabMatrix3Key10.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key10.TabIndex = 87
        Me.UcfabMatrix3Key10.Tag = "E"
        '
        'UcfabMatrix3Key11
        '
        Me.UcfabMatrix3Key11.Location = New System.Drawing.Point(758, 65)
        Me.UcfabMatrix3Key11.Name = "UcfabMatrix3Key11"
        Me.UcfabMatrix3Key11.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key11.TabIndex = 86
        Me.UcfabMatrix3Key11.Tag = "D"
        '
        'UcfabMatrix3Key12
        '
        Me.UcfabMatrix3Key12.Location = New System.Drawing.Point(624, 65)
        Me.UcfabMatrix3Key12.Name = "UcfabMatrix3Key12"
        Me.UcfabMatrix3Key12.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key12.TabIndex = 85
        Me.UcfabMatrix3Key12.Tag = "C"
        '
        'UcfabMatrix3Key13
        '
        Me.UcfabMatrix3Key13.Location = New System.Drawing.Point(490, 65)
        Me.UcfabMatrix3Key13.Name = "UcfabMatrix3Key13"
        Me.UcfabMatrix3Key13.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key13.TabIndex = 84
        Me.UcfabMatrix3Key13.Tag = "B"
        '
        'UcfabMatrix3Key14
        '
        Me.UcfabMatrix3Key14.Location = New System.Drawing.Point(355, 65)
        Me.UcfabMatrix3Key14.Name = "UcfabMatrix3Key14"
        Me.UcfabMatrix3Key14.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key14.TabIndex = 83
        Me.UcfabMatrix3Key14.Tag = "A"
        '
        'UcfabMatrix3Key15
        '
        Me.UcfabMatrix3Key15.Location = New System.Drawing.Point(221, 65)
        Me.UcfabMatrix3Key15.Name = "UcfabMatrix3Key15"
        Me.UcfabMatrix3Key15.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix3Key15.TabIndex = 82
        Me.UcfabMatrix3Key15.Tag = "9"
        '
        'UcfabMatrix3Key16
        '
        Me.UcfabMatrix3Key16.Location = New System.Drawing.Point(86, 65)
        Me.UcfabMatrix3Key16.Name = "UcfabMatrix3Key16"
        Me.UcfabMatrix3Key16.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix3Key16.TabIndex = 81
        Me.UcfabMatrix3Key16.Tag = "8"
        '
        'UcfabMatrix3Key8
        '
        Me.UcfabMatrix3Key8.Location = New System.Drawing.Point(1027, 37)
        Me.UcfabMatrix3Key8.Name = "UcfabMatrix3Key8"
        Me.UcfabMatrix3Key8.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key8.TabIndex = 80
        Me.UcfabMatrix3Key8.Tag = "7"
        '
        'UcfabMatrix3Key7
        '
        Me.UcfabMatrix3Key7.Location = New System.Drawing.Point(893, 37)
        Me.UcfabMatrix3Key7.Name = "UcfabMatrix3Key7"
        Me.UcfabMatrix3Key7.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key7.TabIndex = 79
        Me.UcfabMatrix3Key7.Tag = "6"
        '
        'UcfabMatrix3Key6
        '
        Me.UcfabMatrix3Key6.Location = New System.Drawing.Point(758, 37)
        Me.UcfabMatrix3Key6.Name = "UcfabMatrix3Key6"
        Me.UcfabMatrix3Key6.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key6.TabIndex = 78
        Me.UcfabMatrix3Key6.Tag = "5"
        '
        'UcfabMatrix3Key5
        '
        Me.UcfabMatrix3Key5.Location = New System.Drawing.Point(624, 37)
        Me.UcfabMatrix3Key5.Name = "UcfabMatrix3Key5"
        Me.UcfabMatrix3Key5.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key5.TabIndex = 77
        Me.UcfabMatrix3Key5.Tag = "4"
        '
        'UcfabMatrix3Key4
        '
        Me.UcfabMatrix3Key4.Location = New System.Drawing.Point(490, 37)
        Me.UcfabMatrix3Key4.Name = "UcfabMatrix3Key4"
        Me.UcfabMatrix3Key4.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key4.TabIndex = 76
        Me.UcfabMatrix3Key4.Tag = "3"
        '
        'UcfabMatrix3Key3
        '
        Me.UcfabMatrix3Key3.Location = New System.Drawing.Point(355, 37)
        Me.UcfabMatrix3Key3.Name = "UcfabMatrix3Key3"
        Me.UcfabMatrix3Key3.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key3.TabIndex = 75
        Me.UcfabMatrix3Key3.Tag = "2"
        '
        'UcfabMatrix3Key2
        '
        Me.UcfabMatrix3Key2.Location = New System.Drawing.Point(221, 37)
        Me.UcfabMatrix3Key2.Name = "UcfabMatrix3Key2"
        Me.UcfabMatrix3Key2.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix3Key2.TabIndex = 74
        Me.UcfabMatrix3Key2.Tag = "1"
        '
        'UcfabMatrix3Key1
        '
        Me.UcfabMatrix3Key1.Location = New System.Drawing.Point(86, 37)
        Me.UcfabMatrix3Key1.Name = "UcfabMatrix3Key1"
        Me.UcfabMatrix3Key1.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix3Key1.TabIndex = 0
        Me.UcfabMatrix3Key1.Tag = "0"
        '
        'tpgMacroKeys0
        '
        Me.tpgMacroKeys0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMacroKeys0.Controls.Add(Me.Label89)
        Me.tpgMacroKeys0.Controls.Add(Me.Label90)
        Me.tpgMacroKeys0.Controls.Add(Me.Label91)
        Me.tpgMacroKeys0.Controls.Add(Me.Label92)
        Me.tpgMacroKeys0.Controls.Add(Me.Label93)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey24)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey23)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey16)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey17)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey18)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey19)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey20)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey21)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey22)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey15)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey14)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey13)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey12)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey11)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey10)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey9)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey8)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey7)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey6)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey5)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey4)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey3)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey2)
        Me.tpgMacroKeys0.Controls.Add(Me.UcfabMacroKey1)
        Me.tpgMacroKeys0.Location = New System.Drawing.Point(4, 67)
        Me.tpgMacroKeys0.Name = "tpgMacroKeys0"
        Me.tpgMacroKeys0.Size = New System.Drawing.Size(192, 29)
        Me.tpgMacroKeys0.TabIndex = 5
        Me.tpgMacroKeys0.Text = "MacroFuncKey 0"
        Me.tpgMacroKeys0.UseVisualStyleBackColor = True
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(815, 7)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(67, 26)
        Me.Label89.TabIndex = 89
        Me.Label89.Text = "4"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(677, 7)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(67, 26)
        Me.Label90.TabIndex = 88
        Me.Label90.Text = "3"
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(550, 7)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(67, 26)
        Me.Label91.TabIndex = 87
        Me.Label91.Text = "2"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(415, 7)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(67, 26)
        Me.Label92.TabIndex = 86
        Me.Label92.Text = "1"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(277, 7)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(67, 26)
        Me.Label93.TabIndex = 85
        Me.Label93.Text = "0"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMacroKey24
        '
        Me.UcfabMacroKey24.Location = New System.Drawing.Point(13, 670)
        Me.UcfabMacroKey24.Name = "UcfabMacroKey24"
        Me.UcfabMacroKey24.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey24.TabIndex = 83
        Me.UcfabMacroKey24.Tag = "232"
        '
        'UcfabMacroKey23
        '
        Me.UcfabMacroKey23.Location = New System.Drawing.Point(13, 643)
        Me.UcfabMacroKey23.Name = "UcfabMacroKey23"
        Me.UcfabMacroKey23.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey23.TabIndex = 81
        Me.UcfabMacroKey23.Tag = "233"
        '
        'UcfabMacroKey16
        '
        Me.UcfabMacroKey16.Location = New System.Drawing.Point(13, 615)
        Me.UcfabMacroKey16.Name = "UcfabMacroKey16"
        Me.UcfabMacroKey16.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey16.TabIndex = 73
        Me.UcfabMacroKey16.Tag = "234"
        '
        'UcfabMacroKey17
        '
        Me.UcfabMacroKey17.Location = New System.Drawing.Point(13, 587)
        Me.UcfabMacroKey17.Name = "UcfabMacroKey17"
        Me.UcfabMacroKey17.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey17.TabIndex = 72
        Me.UcfabMacroKey17.Tag = "235"
        '
        'UcfabMacroKey18
        '
        Me.UcfabMacroKey18.Location = New System.Drawing.Point(13, 560)
        Me.UcfabMacroKey18.Name = "UcfabMacroKey18"
        Me.UcfabMacroKey18.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey18.TabIndex = 71
        Me.UcfabMacroKey18.Tag = "236"
        '
        'UcfabMacroKey19
        '
        Me.UcfabMacroKey19.Location = New System.Drawing.Point(13, 532)
        Me.UcfabMacroKey19.Name = "UcfabMacroKey19"
        Me.UcfabMacroKey19.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey19.TabIndex = 70
        Me.UcfabMacroKey19.Tag = "237"
        '
        'UcfabMacroKey20
        '
        Me.UcfabMacroKey20.Location = New System.Drawing.Point(13, 504)
        Me.UcfabMacroKey20.Name = "UcfabMacroKey20"
        Me.UcfabMacroKey20.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey20.TabIndex = 69
        Me.UcfabMacroKey20.Tag = "238"
        '
        'UcfabMacroKey21
        '
        Me.UcfabMacroKey21.Location = New System.Drawing.Point(13, 477)
        Me.UcfabMacroKey21.Name = "UcfabMacroKey21"
        Me.UcfabMacroKey21.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey21.TabIndex = 68
        Me.UcfabMacroKey21.Tag = "239"
        '
        'UcfabMacroKey22
        '
        Me.UcfabMacroKey22.Location = New System.Drawing.Point(13, 449)
        Me.UcfabMacroKey22.Name = "UcfabMacroKey22"
        Me.UcfabMacroKey22.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey22.TabIndex = 67
        Me.UcfabMacroKey22.Tag = "240"
        '
        'UcfabMacroKey15
        '
        Me.UcfabMacroKey15.Location = New System.Drawing.Point(13, 421)
        Me.UcfabMacroKey15.Name = "UcfabMacroKey15"
        Me.UcfabMacroKey15.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey15.TabIndex = 14
        Me.UcfabMacroKey15.Tag = "241"
        '
    End Sub

End Class
