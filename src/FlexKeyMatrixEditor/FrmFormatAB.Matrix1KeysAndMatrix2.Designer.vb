Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeMatrix1KeysAndMatrix2()
        '
        'UcfabMatrix1Key81
        '
        Me.UcfabMatrix1Key81.Name = "UcfabMatrix1Key81"
        Me.UcfabMatrix1Key81.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key81.TabIndex = 317
        Me.UcfabMatrix1Key81.Tag = "57"
        '
        'UcfabMatrix1Key82
        '
        Me.UcfabMatrix1Key82.Location = New System.Drawing.Point(893, 314)
        Me.UcfabMatrix1Key82.Name = "UcfabMatrix1Key82"
        Me.UcfabMatrix1Key82.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key82.TabIndex = 316
        Me.UcfabMatrix1Key82.Tag = "56"
        '
        'UcfabMatrix1Key83
        '
        Me.UcfabMatrix1Key83.Location = New System.Drawing.Point(758, 314)
        Me.UcfabMatrix1Key83.Name = "UcfabMatrix1Key83"
        Me.UcfabMatrix1Key83.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key83.TabIndex = 315
        Me.UcfabMatrix1Key83.Tag = "55"
        '
        'UcfabMatrix1Key84
        '
        Me.UcfabMatrix1Key84.Location = New System.Drawing.Point(624, 314)
        Me.UcfabMatrix1Key84.Name = "UcfabMatrix1Key84"
        Me.UcfabMatrix1Key84.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key84.TabIndex = 314
        Me.UcfabMatrix1Key84.Tag = "54"
        '
        'UcfabMatrix1Key85
        '
        Me.UcfabMatrix1Key85.Location = New System.Drawing.Point(490, 314)
        Me.UcfabMatrix1Key85.Name = "UcfabMatrix1Key85"
        Me.UcfabMatrix1Key85.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key85.TabIndex = 313
        Me.UcfabMatrix1Key85.Tag = "53"
        '
        'UcfabMatrix1Key86
        '
        Me.UcfabMatrix1Key86.Location = New System.Drawing.Point(355, 314)
        Me.UcfabMatrix1Key86.Name = "UcfabMatrix1Key86"
        Me.UcfabMatrix1Key86.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key86.TabIndex = 312
        Me.UcfabMatrix1Key86.Tag = "52"
        '
        'UcfabMatrix1Key87
        '
        Me.UcfabMatrix1Key87.Location = New System.Drawing.Point(221, 314)
        Me.UcfabMatrix1Key87.Name = "UcfabMatrix1Key87"
        Me.UcfabMatrix1Key87.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key87.TabIndex = 311
        Me.UcfabMatrix1Key87.Tag = "51"
        '
        'UcfabMatrix1Key88
        '
        Me.UcfabMatrix1Key88.Location = New System.Drawing.Point(86, 314)
        Me.UcfabMatrix1Key88.Name = "UcfabMatrix1Key88"
        Me.UcfabMatrix1Key88.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key88.TabIndex = 310
        Me.UcfabMatrix1Key88.Tag = "50"
        '
        'UcfabMatrix1Key73
        '
        Me.UcfabMatrix1Key73.Location = New System.Drawing.Point(1027, 286)
        Me.UcfabMatrix1Key73.Name = "UcfabMatrix1Key73"
        Me.UcfabMatrix1Key73.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key73.TabIndex = 309
        Me.UcfabMatrix1Key73.Tag = "4F"
        '
        'UcfabMatrix1Key74
        '
        Me.UcfabMatrix1Key74.Location = New System.Drawing.Point(893, 286)
        Me.UcfabMatrix1Key74.Name = "UcfabMatrix1Key74"
        Me.UcfabMatrix1Key74.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key74.TabIndex = 308
        Me.UcfabMatrix1Key74.Tag = "4E"
        '
        'UcfabMatrix1Key75
        '
        Me.UcfabMatrix1Key75.Location = New System.Drawing.Point(758, 286)
        Me.UcfabMatrix1Key75.Name = "UcfabMatrix1Key75"
        Me.UcfabMatrix1Key75.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key75.TabIndex = 307
        Me.UcfabMatrix1Key75.Tag = "4D"
        '
        'UcfabMatrix1Key76
        '
        Me.UcfabMatrix1Key76.Location = New System.Drawing.Point(624, 286)
        Me.UcfabMatrix1Key76.Name = "UcfabMatrix1Key76"
        Me.UcfabMatrix1Key76.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key76.TabIndex = 306
        Me.UcfabMatrix1Key76.Tag = "4C"
        '
        'UcfabMatrix1Key77
        '
        Me.UcfabMatrix1Key77.Location = New System.Drawing.Point(490, 286)
        Me.UcfabMatrix1Key77.Name = "UcfabMatrix1Key77"
        Me.UcfabMatrix1Key77.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key77.TabIndex = 305
        Me.UcfabMatrix1Key77.Tag = "4B"
        '
        'UcfabMatrix1Key78
        '
        Me.UcfabMatrix1Key78.Location = New System.Drawing.Point(355, 286)
        Me.UcfabMatrix1Key78.Name = "UcfabMatrix1Key78"
        Me.UcfabMatrix1Key78.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key78.TabIndex = 304
        Me.UcfabMatrix1Key78.Tag = "4A"
        '
        'UcfabMatrix1Key79
        '
        Me.UcfabMatrix1Key79.Location = New System.Drawing.Point(221, 286)
        Me.UcfabMatrix1Key79.Name = "UcfabMatrix1Key79"
        Me.UcfabMatrix1Key79.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key79.TabIndex = 303
        Me.UcfabMatrix1Key79.Tag = "49"
        '
        'UcfabMatrix1Key80
        '
        Me.UcfabMatrix1Key80.Location = New System.Drawing.Point(86, 286)
        Me.UcfabMatrix1Key80.Name = "UcfabMatrix1Key80"
        Me.UcfabMatrix1Key80.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key80.TabIndex = 302
        Me.UcfabMatrix1Key80.Tag = "48"
        '
        'UcfabMatrix1Key65
        '
        Me.UcfabMatrix1Key65.Location = New System.Drawing.Point(1027, 258)
        Me.UcfabMatrix1Key65.Name = "UcfabMatrix1Key65"
        Me.UcfabMatrix1Key65.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key65.TabIndex = 301
        Me.UcfabMatrix1Key65.Tag = "47"
        '
        'UcfabMatrix1Key66
        '
        Me.UcfabMatrix1Key66.Location = New System.Drawing.Point(893, 258)
        Me.UcfabMatrix1Key66.Name = "UcfabMatrix1Key66"
        Me.UcfabMatrix1Key66.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key66.TabIndex = 300
        Me.UcfabMatrix1Key66.Tag = "46"
        '
        'UcfabMatrix1Key67
        '
        Me.UcfabMatrix1Key67.Location = New System.Drawing.Point(758, 258)
        Me.UcfabMatrix1Key67.Name = "UcfabMatrix1Key67"
        Me.UcfabMatrix1Key67.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key67.TabIndex = 299
        Me.UcfabMatrix1Key67.Tag = "45"
        '
        'UcfabMatrix1Key68
        '
        Me.UcfabMatrix1Key68.Location = New System.Drawing.Point(624, 258)
        Me.UcfabMatrix1Key68.Name = "UcfabMatrix1Key68"
        Me.UcfabMatrix1Key68.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key68.TabIndex = 298
        Me.UcfabMatrix1Key68.Tag = "44"
        '
        'UcfabMatrix1Key69
        '
        Me.UcfabMatrix1Key69.Location = New System.Drawing.Point(490, 258)
        Me.UcfabMatrix1Key69.Name = "UcfabMatrix1Key69"
        Me.UcfabMatrix1Key69.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key69.TabIndex = 297
        Me.UcfabMatrix1Key69.Tag = "43"
        '
        'UcfabMatrix1Key70
        '
        Me.UcfabMatrix1Key70.Location = New System.Drawing.Point(355, 258)
        Me.UcfabMatrix1Key70.Name = "UcfabMatrix1Key70"
        Me.UcfabMatrix1Key70.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key70.TabIndex = 296
        Me.UcfabMatrix1Key70.Tag = "42"
        '
        'UcfabMatrix1Key71
        '
        Me.UcfabMatrix1Key71.Location = New System.Drawing.Point(221, 258)
        Me.UcfabMatrix1Key71.Name = "UcfabMatrix1Key71"
        Me.UcfabMatrix1Key71.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key71.TabIndex = 295
        Me.UcfabMatrix1Key71.Tag = "41"
        '
        'UcfabMatrix1Key72
        '
        Me.UcfabMatrix1Key72.Location = New System.Drawing.Point(86, 258)
        Me.UcfabMatrix1Key72.Name = "UcfabMatrix1Key72"
        Me.UcfabMatrix1Key72.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key72.TabIndex = 294
        Me.UcfabMatrix1Key72.Tag = "40"
        '
        'UcfabMatrix1Key57
        '
        Me.UcfabMatrix1Key57.Location = New System.Drawing.Point(1027, 231)
        Me.UcfabMatrix1Key57.Name = "UcfabMatrix1Key57"
        Me.UcfabMatrix1Key57.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key57.TabIndex = 293
        Me.UcfabMatrix1Key57.Tag = "3F"
        '
        'UcfabMatrix1Key58
        '
        Me.UcfabMatrix1Key58.Location = New System.Drawing.Point(893, 231)
        Me.UcfabMatrix1Key58.Name = "UcfabMatrix1Key58"
        Me.UcfabMatrix1Key58.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key58.TabIndex = 292
        Me.UcfabMatrix1Key58.Tag = "3E"
        '
        'UcfabMatrix1Key59
        '
        Me.UcfabMatrix1Key59.Location = New System.Drawing.Point(758, 231)
        Me.UcfabMatrix1Key59.Name = "UcfabMatrix1Key59"
        Me.UcfabMatrix1Key59.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key59.TabIndex = 291
        Me.UcfabMatrix1Key59.Tag = "3D"
        '
        'UcfabMatrix1Key60
        '
        Me.UcfabMatrix1Key60.Location = New System.Drawing.Point(624, 231)
        Me.UcfabMatrix1Key60.Name = "UcfabMatrix1Key60"
        Me.UcfabMatrix1Key60.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key60.TabIndex = 290
        Me.UcfabMatrix1Key60.Tag = "3C"
        '
        'UcfabMatrix1Key61
        '
        Me.UcfabMatrix1Key61.Location = New System.Drawing.Point(490, 231)
        Me.UcfabMatrix1Key61.Name = "UcfabMatrix1Key61"
        Me.UcfabMatrix1Key61.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key61.TabIndex = 289
        Me.UcfabMatrix1Key61.Tag = "3B"
        '
        'UcfabMatrix1Key62
        '
        Me.UcfabMatrix1Key62.Location = New System.Drawing.Point(355, 231)
        Me.UcfabMatrix1Key62.Name = "UcfabMatrix1Key62"
        Me.UcfabMatrix1Key62.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key62.TabIndex = 288
        Me.UcfabMatrix1Key62.Tag = "3A"
        '
        'UcfabMatrix1Key63
        '
        Me.UcfabMatrix1Key63.Location = New System.Drawing.Point(221, 231)
        Me.UcfabMatrix1Key63.Name = "UcfabMatrix1Key63"
        Me.UcfabMatrix1Key63.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key63.TabIndex = 287
        Me.UcfabMatrix1Key63.Tag = "39"
        '
        'UcfabMatrix1Key64
        '
        Me.UcfabMatrix1Key64.Location = New System.Drawing.Point(86, 231)
        Me.UcfabMatrix1Key64.Name = "UcfabMatrix1Key64"
        Me.UcfabMatrix1Key64.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key64.TabIndex = 286
        Me.UcfabMatrix1Key64.Tag = "38"
        '
        'UcfabMatrix1Key49
        '
        Me.UcfabMatrix1Key49.Location = New System.Drawing.Point(1027, 203)
        Me.UcfabMatrix1Key49.Name = "UcfabMatrix1Key49"
        Me.UcfabMatrix1Key49.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key49.TabIndex = 285
        Me.UcfabMatrix1Key49.Tag = "37"
        '
        'UcfabMatrix1Key50
        '
        Me.UcfabMatrix1Key50.Location = New System.Drawing.Point(893, 203)
        Me.UcfabMatrix1Key50.Name = "UcfabMatrix1Key50"
        Me.UcfabMatrix1Key50.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key50.TabIndex = 284
        Me.UcfabMatrix1Key50.Tag = "36"
        '
        'UcfabMatrix1Key51
        '
        Me.UcfabMatrix1Key51.Location = New System.Drawing.Point(758, 203)
        Me.UcfabMatrix1Key51.Name = "UcfabMatrix1Key51"
        Me.UcfabMatrix1Key51.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key51.TabIndex = 283
        Me.UcfabMatrix1Key51.Tag = "35"
        '
        'UcfabMatrix1Key52
        '
        Me.UcfabMatrix1Key52.Location = New System.Drawing.Point(624, 203)
        Me.UcfabMatrix1Key52.Name = "UcfabMatrix1Key52"
        Me.UcfabMatrix1Key52.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key52.TabIndex = 282
        Me.UcfabMatrix1Key52.Tag = "34"
        '
        'UcfabMatrix1Key53
        '
        Me.UcfabMatrix1Key53.Location = New System.Drawing.Point(490, 203)
        Me.UcfabMatrix1Key53.Name = "UcfabMatrix1Key53"
        Me.UcfabMatrix1Key53.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key53.TabIndex = 281
        Me.UcfabMatrix1Key53.Tag = "33"
        '
        'UcfabMatrix1Key54
        '
        Me.UcfabMatrix1Key54.Location = New System.Drawing.Point(355, 203)
        Me.UcfabMatrix1Key54.Name = "UcfabMatrix1Key54"
        Me.UcfabMatrix1Key54.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key54.TabIndex = 280
        Me.UcfabMatrix1Key54.Tag = "32"
        '
        'UcfabMatrix1Key55
        '
        Me.UcfabMatrix1Key55.Location = New System.Drawing.Point(221, 203)
        Me.UcfabMatrix1Key55.Name = "UcfabMatrix1Key55"
        Me.UcfabMatrix1Key55.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key55.TabIndex = 279
        Me.UcfabMatrix1Key55.Tag = "31"
        '
        'UcfabMatrix1Key56
        '
        Me.UcfabMatrix1Key56.Location = New System.Drawing.Point(86, 203)
        Me.UcfabMatrix1Key56.Name = "UcfabMatrix1Key56"
        Me.UcfabMatrix1Key56.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key56.TabIndex = 278
        Me.UcfabMatrix1Key56.Tag = "30"
        '
        'UcfabMatrix1Key41
        '
        Me.UcfabMatrix1Key41.Location = New System.Drawing.Point(1027, 175)
        Me.UcfabMatrix1Key41.Name = "UcfabMatrix1Key41"
        Me.UcfabMatrix1Key41.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key41.TabIndex = 277
        Me.UcfabMatrix1Key41.Tag = "2F"
        '
        'UcfabMatrix1Key42
        '
        Me.UcfabMatrix1Key42.Location = New System.Drawing.Point(893, 175)
        Me.UcfabMatrix1Key42.Name = "UcfabMatrix1Key42"
        Me.UcfabMatrix1Key42.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key42.TabIndex = 276
        Me.UcfabMatrix1Key42.Tag = "2E"
        '
        'UcfabMatrix1Key43
        '
        Me.UcfabMatrix1Key43.Location = New System.Drawing.Point(758, 175)
        Me.UcfabMatrix1Key43.Name = "UcfabMatrix1Key43"
        Me.UcfabMatrix1Key43.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key43.TabIndex = 275
        Me.UcfabMatrix1Key43.Tag = "2D"
        '
        'UcfabMatrix1Key44
        '
        Me.UcfabMatrix1Key44.Location = New System.Drawing.Point(624, 175)
        Me.UcfabMatrix1Key44.Name = "UcfabMatrix1Key44"
        Me.UcfabMatrix1Key44.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key44.TabIndex = 274
        Me.UcfabMatrix1Key44.Tag = "2C"
        '
        'UcfabMatrix1Key45
        '
        Me.UcfabMatrix1Key45.Location = New System.Drawing.Point(490, 175)
        Me.UcfabMatrix1Key45.Name = "UcfabMatrix1Key45"
        Me.UcfabMatrix1Key45.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key45.TabIndex = 273
        Me.UcfabMatrix1Key45.Tag = "2B"
        '
        'UcfabMatrix1Key46
        '
        Me.UcfabMatrix1Key46.Location = New System.Drawing.Point(355, 175)
        Me.UcfabMatrix1Key46.Name = "UcfabMatrix1Key46"
        Me.UcfabMatrix1Key46.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key46.TabIndex = 272
        Me.UcfabMatrix1Key46.Tag = "2A"
        '
        'UcfabMatrix1Key47
        '
        Me.UcfabMatrix1Key47.Location = New System.Drawing.Point(221, 175)
        Me.UcfabMatrix1Key47.Name = "UcfabMatrix1Key47"
        Me.UcfabMatrix1Key47.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key47.TabIndex = 271
        Me.UcfabMatrix1Key47.Tag = "29"
        '
        'UcfabMatrix1Key48
        '
        Me.UcfabMatrix1Key48.Location = New System.Drawing.Point(86, 175)
        Me.UcfabMatrix1Key48.Name = "UcfabMatrix1Key48"
        Me.UcfabMatrix1Key48.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key48.TabIndex = 270
        Me.UcfabMatrix1Key48.Tag = "28"
        '
        'UcfabMatrix1Key33
        '
        Me.UcfabMatrix1Key33.Location = New System.Drawing.Point(1027, 148)
        Me.UcfabMatrix1Key33.Name = "UcfabMatrix1Key33"
        Me.UcfabMatrix1Key33.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key33.TabIndex = 269
        Me.UcfabMatrix1Key33.Tag = "27"
        '
        'UcfabMatrix1Key34
        '
        Me.UcfabMatrix1Key34.Location = New System.Drawing.Point(893, 148)
        Me.UcfabMatrix1Key34.Name = "UcfabMatrix1Key34"
        Me.UcfabMatrix1Key34.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key34.TabIndex = 268
        Me.UcfabMatrix1Key34.Tag = "26"
        '
        'UcfabMatrix1Key35
        '
        Me.UcfabMatrix1Key35.Location = New System.Drawing.Point(758, 148)
        Me.UcfabMatrix1Key35.Name = "UcfabMatrix1Key35"
        Me.UcfabMatrix1Key35.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key35.TabIndex = 267
        Me.UcfabMatrix1Key35.Tag = "25"
        '
        'UcfabMatrix1Key36
        '
        Me.UcfabMatrix1Key36.Location = New System.Drawing.Point(624, 148)
        Me.UcfabMatrix1Key36.Name = "UcfabMatrix1Key36"
        Me.UcfabMatrix1Key36.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key36.TabIndex = 266
        Me.UcfabMatrix1Key36.Tag = "24"
        '
        'UcfabMatrix1Key37
        '
        Me.UcfabMatrix1Key37.Location = New System.Drawing.Point(490, 148)
        Me.UcfabMatrix1Key37.Name = "UcfabMatrix1Key37"
        Me.UcfabMatrix1Key37.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key37.TabIndex = 265
        Me.UcfabMatrix1Key37.Tag = "23"
        '
        'UcfabMatrix1Key38
        '
        Me.UcfabMatrix1Key38.Location = New System.Drawing.Point(355, 148)
        Me.UcfabMatrix1Key38.Name = "UcfabMatrix1Key38"
        Me.UcfabMatrix1Key38.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key38.TabIndex = 264
        Me.UcfabMatrix1Key38.Tag = "22"
        '
        'UcfabMatrix1Key39
        '
        Me.UcfabMatrix1Key39.Location = New System.Drawing.Point(221, 148)
        Me.UcfabMatrix1Key39.Name = "UcfabMatrix1Key39"
        Me.UcfabMatrix1Key39.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key39.TabIndex = 263
        Me.UcfabMatrix1Key39.Tag = "21"
        '
        'UcfabMatrix1Key40
        '
        Me.UcfabMatrix1Key40.Location = New System.Drawing.Point(86, 148)
        Me.UcfabMatrix1Key40.Name = "UcfabMatrix1Key40"
        Me.UcfabMatrix1Key40.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key40.TabIndex = 262
        Me.UcfabMatrix1Key40.Tag = "20"
        '
        'UcfabMatrix1Key25
        '
        Me.UcfabMatrix1Key25.Location = New System.Drawing.Point(1027, 120)
        Me.UcfabMatrix1Key25.Name = "UcfabMatrix1Key25"
        Me.UcfabMatrix1Key25.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key25.TabIndex = 261
        Me.UcfabMatrix1Key25.Tag = "1F"
        '
        'UcfabMatrix1Key26
        '
        Me.UcfabMatrix1Key26.Location = New System.Drawing.Point(893, 120)
        Me.UcfabMatrix1Key26.Name = "UcfabMatrix1Key26"
        Me.UcfabMatrix1Key26.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key26.TabIndex = 260
        Me.UcfabMatrix1Key26.Tag = "1E"
        '
        'UcfabMatrix1Key27
        '
        Me.UcfabMatrix1Key27.Location = New System.Drawing.Point(758, 120)
        Me.UcfabMatrix1Key27.Name = "UcfabMatrix1Key27"
        Me.UcfabMatrix1Key27.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key27.TabIndex = 259
        Me.UcfabMatrix1Key27.Tag = "1D"
        '
        'UcfabMatrix1Key28
        '
        Me.UcfabMatrix1Key28.Location = New System.Drawing.Point(624, 120)
        Me.UcfabMatrix1Key28.Name = "UcfabMatrix1Key28"
        Me.UcfabMatrix1Key28.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key28.TabIndex = 258
        Me.UcfabMatrix1Key28.Tag = "1C"
        '
        'UcfabMatrix1Key29
        '
        Me.UcfabMatrix1Key29.Location = New System.Drawing.Point(490, 120)
        Me.UcfabMatrix1Key29.Name = "UcfabMatrix1Key29"
        Me.UcfabMatrix1Key29.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key29.TabIndex = 257
        Me.UcfabMatrix1Key29.Tag = "1B"
        '
        'UcfabMatrix1Key30
        '
        Me.UcfabMatrix1Key30.Location = New System.Drawing.Point(355, 120)
        Me.UcfabMatrix1Key30.Name = "UcfabMatrix1Key30"
        Me.UcfabMatrix1Key30.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key30.TabIndex = 256
        Me.UcfabMatrix1Key30.Tag = "1A"
        '
        'UcfabMatrix1Key31
        '
        Me.UcfabMatrix1Key31.Location = New System.Drawing.Point(221, 120)
        Me.UcfabMatrix1Key31.Name = "UcfabMatrix1Key31"
        Me.UcfabMatrix1Key31.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key31.TabIndex = 255
        Me.UcfabMatrix1Key31.Tag = "19"
        '
        'UcfabMatrix1Key32
        '
        Me.UcfabMatrix1Key32.Location = New System.Drawing.Point(86, 120)
        Me.UcfabMatrix1Key32.Name = "UcfabMatrix1Key32"
        Me.UcfabMatrix1Key32.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key32.TabIndex = 254
        Me.UcfabMatrix1Key32.Tag = "18"
        '
        'UcfabMatrix1Key17
        '
        Me.UcfabMatrix1Key17.Location = New System.Drawing.Point(1027, 92)
        Me.UcfabMatrix1Key17.Name = "UcfabMatrix1Key17"
        Me.UcfabMatrix1Key17.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key17.TabIndex = 253
        Me.UcfabMatrix1Key17.Tag = "17"
        '
        'UcfabMatrix1Key18
        '
        Me.UcfabMatrix1Key18.Location = New System.Drawing.Point(893, 92)
        Me.UcfabMatrix1Key18.Name = "UcfabMatrix1Key18"
        Me.UcfabMatrix1Key18.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key18.TabIndex = 252
        Me.UcfabMatrix1Key18.Tag = "16"
        '
        'UcfabMatrix1Key19
        '
        Me.UcfabMatrix1Key19.Location = New System.Drawing.Point(758, 92)
        Me.UcfabMatrix1Key19.Name = "UcfabMatrix1Key19"
        Me.UcfabMatrix1Key19.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key19.TabIndex = 251
        Me.UcfabMatrix1Key19.Tag = "15"
        '
        'UcfabMatrix1Key20
        '
        Me.UcfabMatrix1Key20.Location = New System.Drawing.Point(624, 92)
        Me.UcfabMatrix1Key20.Name = "UcfabMatrix1Key20"
        Me.UcfabMatrix1Key20.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key20.TabIndex = 250
        Me.UcfabMatrix1Key20.Tag = "14"
        '
        'UcfabMatrix1Key21
        '
        Me.UcfabMatrix1Key21.Location = New System.Drawing.Point(490, 92)
        Me.UcfabMatrix1Key21.Name = "UcfabMatrix1Key21"
        Me.UcfabMatrix1Key21.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key21.TabIndex = 249
        Me.UcfabMatrix1Key21.Tag = "13"
        '
        'UcfabMatrix1Key22
        '
        Me.UcfabMatrix1Key22.Location = New System.Drawing.Point(355, 92)
        Me.UcfabMatrix1Key22.Name = "UcfabMatrix1Key22"
        Me.UcfabMatrix1Key22.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key22.TabIndex = 248
        Me.UcfabMatrix1Key22.Tag = "12"
        '
        'UcfabMatrix1Key23
        '
        Me.UcfabMatrix1Key23.Location = New System.Drawing.Point(221, 92)
        Me.UcfabMatrix1Key23.Name = "UcfabMatrix1Key23"
        Me.UcfabMatrix1Key23.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key23.TabIndex = 247
        Me.UcfabMatrix1Key23.Tag = "11"
        '
        'UcfabMatrix1Key24
        '
        Me.UcfabMatrix1Key24.Location = New System.Drawing.Point(86, 92)
        Me.UcfabMatrix1Key24.Name = "UcfabMatrix1Key24"
        Me.UcfabMatrix1Key24.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key24.TabIndex = 246
        Me.UcfabMatrix1Key24.Tag = "10"
        '
        'UcfabMatrix1Key9
        '
        Me.UcfabMatrix1Key9.Location = New System.Drawing.Point(1027, 65)
        Me.UcfabMatrix1Key9.Name = "UcfabMatrix1Key9"
        Me.UcfabMatrix1Key9.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key9.TabIndex = 245
        Me.UcfabMatrix1Key9.Tag = "F"
        '
        'UcfabMatrix1Key10
        '
        Me.UcfabMatrix1Key10.Location = New System.Drawing.Point(893, 65)
        Me.UcfabMatrix1Key10.Name = "UcfabMatrix1Key10"
        Me.UcfabMatrix1Key10.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key10.TabIndex = 244
        Me.UcfabMatrix1Key10.Tag = "E"
        '
        'UcfabMatrix1Key11
        '
        Me.UcfabMatrix1Key11.Location = New System.Drawing.Point(758, 65)
        Me.UcfabMatrix1Key11.Name = "UcfabMatrix1Key11"
        Me.UcfabMatrix1Key11.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key11.TabIndex = 243
        Me.UcfabMatrix1Key11.Tag = "D"
        '
        'UcfabMatrix1Key12
        '
        Me.UcfabMatrix1Key12.Location = New System.Drawing.Point(624, 65)
        Me.UcfabMatrix1Key12.Name = "UcfabMatrix1Key12"
        Me.UcfabMatrix1Key12.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key12.TabIndex = 242
        Me.UcfabMatrix1Key12.Tag = "C"
        '
        'UcfabMatrix1Key13
        '
        Me.UcfabMatrix1Key13.Location = New System.Drawing.Point(490, 65)
        Me.UcfabMatrix1Key13.Name = "UcfabMatrix1Key13"
        Me.UcfabMatrix1Key13.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key13.TabIndex = 241
        Me.UcfabMatrix1Key13.Tag = "B"
        '
        'UcfabMatrix1Key14
        '
        Me.UcfabMatrix1Key14.Location = New System.Drawing.Point(355, 65)
        Me.UcfabMatrix1Key14.Name = "UcfabMatrix1Key14"
        Me.UcfabMatrix1Key14.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key14.TabIndex = 240
        Me.UcfabMatrix1Key14.Tag = "A"
        '
        'UcfabMatrix1Key15
        '
        Me.UcfabMatrix1Key15.Location = New System.Drawing.Point(221, 65)
        Me.UcfabMatrix1Key15.Name = "UcfabMatrix1Key15"
        Me.UcfabMatrix1Key15.Size = New System.Drawing.Size(134, 27)
        Me.UcfabMatrix1Key15.TabIndex = 239
        Me.UcfabMatrix1Key15.Tag = "9"
        '
        'UcfabMatrix1Key16
        '
        Me.UcfabMatrix1Key16.Location = New System.Drawing.Point(86, 65)
        Me.UcfabMatrix1Key16.Name = "UcfabMatrix1Key16"
        Me.UcfabMatrix1Key16.Size = New System.Drawing.Size(135, 27)
        Me.UcfabMatrix1Key16.TabIndex = 238
        Me.UcfabMatrix1Key16.Tag = "8"
        '
        'UcfabMatrix1Key8
        '
        Me.UcfabMatrix1Key8.Location = New System.Drawing.Point(1027, 37)
        Me.UcfabMatrix1Key8.Name = "UcfabMatrix1Key8"
        Me.UcfabMatrix1Key8.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key8.TabIndex = 237
        Me.UcfabMatrix1Key8.Tag = "7"
        '
        'UcfabMatrix1Key7
        '
        Me.UcfabMatrix1Key7.Location = New System.Drawing.Point(893, 37)
        Me.UcfabMatrix1Key7.Name = "UcfabMatrix1Key7"
        Me.UcfabMatrix1Key7.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key7.TabIndex = 236
        Me.UcfabMatrix1Key7.Tag = "6"
        '
        'UcfabMatrix1Key6
        '
        Me.UcfabMatrix1Key6.Location = New System.Drawing.Point(758, 37)
        Me.UcfabMatrix1Key6.Name = "UcfabMatrix1Key6"
        Me.UcfabMatrix1Key6.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key6.TabIndex = 235
        Me.UcfabMatrix1Key6.Tag = "5"
        '
        'UcfabMatrix1Key5
        '
        Me.UcfabMatrix1Key5.Location = New System.Drawing.Point(624, 37)
        Me.UcfabMatrix1Key5.Name = "UcfabMatrix1Key5"
        Me.UcfabMatrix1Key5.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key5.TabIndex = 234
        Me.UcfabMatrix1Key5.Tag = "4"
        '
        'UcfabMatrix1Key4
        '
        Me.UcfabMatrix1Key4.Location = New System.Drawing.Point(490, 37)
        Me.UcfabMatrix1Key4.Name = "UcfabMatrix1Key4"
        Me.UcfabMatrix1Key4.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key4.TabIndex = 233
        Me.UcfabMatrix1Key4.Tag = "3"
        '
        'UcfabMatrix1Key3
        '
        Me.UcfabMatrix1Key3.Location = New System.Drawing.Point(355, 37)
        Me.UcfabMatrix1Key3.Name = "UcfabMatrix1Key3"
        Me.UcfabMatrix1Key3.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key3.TabIndex = 232
        Me.UcfabMatrix1Key3.Tag = "2"
        '
        'UcfabMatrix1Key2
        '
        Me.UcfabMatrix1Key2.Location = New System.Drawing.Point(221, 37)
        Me.UcfabMatrix1Key2.Name = "UcfabMatrix1Key2"
        Me.UcfabMatrix1Key2.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix1Key2.TabIndex = 231
        Me.UcfabMatrix1Key2.Tag = "1"
        '
        'UcfabMatrix1Key1
        '
        Me.UcfabMatrix1Key1.Location = New System.Drawing.Point(86, 37)
        Me.UcfabMatrix1Key1.Name = "UcfabMatrix1Key1"
        Me.UcfabMatrix1Key1.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix1Key1.TabIndex = 230
        Me.UcfabMatrix1Key1.Tag = "0"
        '
        'tpgMatrix2
        '
        Me.tpgMatrix2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix2.Controls.Add(Me.btnCopyMatrix2To3)
        Me.tpgMatrix2.Controls.Add(Me.btnClearMatrix2)
        Me.tpgMatrix2.Controls.Add(Me.Label250)
        Me.tpgMatrix2.Controls.Add(Me.Label251)
        Me.tpgMatrix2.Controls.Add(Me.Label152)
        Me.tpgMatrix2.Controls.Add(Me.Label153)
        Me.tpgMatrix2.Controls.Add(Me.Label154)
        Me.tpgMatrix2.Controls.Add(Me.Label155)
        Me.tpgMatrix2.Controls.Add(Me.Label156)
        Me.tpgMatrix2.Controls.Add(Me.Label157)
        Me.tpgMatrix2.Controls.Add(Me.Label158)
        Me.tpgMatrix2.Controls.Add(Me.Label159)
        Me.tpgMatrix2.Controls.Add(Me.Label160)
        Me.tpgMatrix2.Controls.Add(Me.Label161)
        Me.tpgMatrix2.Controls.Add(Me.Label162)
        Me.tpgMatrix2.Controls.Add(Me.Label163)
        Me.tpgMatrix2.Controls.Add(Me.Label164)
        Me.tpgMatrix2.Controls.Add(Me.Label165)
        Me.tpgMatrix2.Controls.Add(Me.Label166)
        Me.tpgMatrix2.Controls.Add(Me.Label167)
        Me.tpgMatrix2.Controls.Add(Me.Label168)
        Me.tpgMatrix2.Controls.Add(Me.Label169)
        Me.tpgMatrix2.Controls.Add(Me.Label144)
        Me.tpgMatrix2.Controls.Add(Me.Label145)
        Me.tpgMatrix2.Controls.Add(Me.Label146)
        Me.tpgMatrix2.Controls.Add(Me.Label147)
        Me.tpgMatrix2.Controls.Add(Me.Label148)
        Me.tpgMatrix2.Controls.Add(Me.Label149)
        Me.tpgMatrix2.Controls.Add(Me.Label150)
        Me.tpgMatrix2.Controls.Add(Me.Label151)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key145)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key146)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key147)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key148)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key149)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key150)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key151)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key152)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key153)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key154)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key155)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key156)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key157)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key158)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key159)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key160)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key137)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key138)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key139)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key140)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key141)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key142)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key143)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key144)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key129)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key130)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key131)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key132)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key133)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key134)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key135)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key136)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key121)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key122)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key123)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key124)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key125)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key126)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key127)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key128)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key113)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key114)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key115)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key116)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key117)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key118)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key119)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key120)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key105)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key106)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key107)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key108)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key109)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key110)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key111)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key112)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key97)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key98)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key99)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key100)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key101)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key102)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key103)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key104)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key89)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key90)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key91)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key92)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key93)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key94)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key95)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key96)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key81)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key82)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key83)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key84)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key85)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key86)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key87)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key88)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key73)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key74)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key75)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key76)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key77)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key78)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key79)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key80)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key65)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key66)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key67)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key68)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key69)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key70)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key71)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key72)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key57)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key58)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key59)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key60)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key61)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key62)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key63)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key64)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key49)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key50)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key51)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key52)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key53)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key54)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key55)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key56)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key41)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key42)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key43)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key44)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key45)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key46)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key47)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key48)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key33)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key34)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key35)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key36)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key37)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key38)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key39)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key40)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key25)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key26)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key27)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key28)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key29)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key30)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key31)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key32)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key17)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key18)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key19)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key20)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key21)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key22)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key23)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key24)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key9)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key10)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key11)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key12)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key13)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key14)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key15)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key16)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key8)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key7)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key6)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key5)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key4)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key3)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key2)
        Me.tpgMatrix2.Controls.Add(Me.UcfabMatrix2Key1)
        Me.tpgMatrix2.Location = New System.Drawing.Point(4, 46)
        Me.tpgMatrix2.Name = "tpgMatrix2"
        Me.tpgMatrix2.Size = New System.Drawing.Size(192, 50)
        Me.tpgMatrix2.TabIndex = 3
        Me.tpgMatrix2.Text = "Matrix 2"
        Me.tpgMatrix2.UseVisualStyleBackColor = True
        '
        'btnCopyMatrix2To3
        '
        Me.btnCopyMatrix2To3.Location = New System.Drawing.Point(624, 620)
        Me.btnCopyMatrix2To3.Name = "btnCopyMatrix2To3"
        Me.btnCopyMatrix2To3.Size = New System.Drawing.Size(131, 26)
        Me.btnCopyMatrix2To3.TabIndex = 411
        Me.btnCopyMatrix2To3.Text = "Copy to Matrix3"
        Me.btnCopyMatrix2To3.UseVisualStyleBackColor = True
        '
        'btnClearMatrix2
        '
        Me.btnClearMatrix2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix2.Location = New System.Drawing.Point(86, 620)
        Me.btnClearMatrix2.Name = "btnClearMatrix2"
        Me.btnClearMatrix2.Size = New System.Drawing.Size(131, 26)
        Me.btnClearMatrix2.TabIndex = 410
        Me.btnClearMatrix2.Text = "Clear Matrix2"
        Me.btnClearMatrix2.UseVisualStyleBackColor = True
        '
        'Label250
        '
        Me.Label250.Location = New System.Drawing.Point(10, 563)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(57, 27)
        Me.Label250.TabIndex = 393
        Me.Label250.Text = "C19"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.Location = New System.Drawing.Point(10, 535)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(57, 27)
        Me.Label251.TabIndex = 392
        Me.Label251.Text = "C18"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(10, 508)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(57, 26)
        Me.Label152.TabIndex = 247
        Me.Label152.Text = "C17"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(10, 480)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(57, 27)
        Me.Label153.TabIndex = 246
        Me.Label153.Text = "C16"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(10, 452)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(57, 27)
        Me.Label154.TabIndex = 245
        Me.Label154.Text = "C15"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(10, 425)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(57, 26)
        Me.Label155.TabIndex = 244
        Me.Label155.Text = "C14"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(10, 397)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(57, 26)
        Me.Label156.TabIndex = 243
        Me.Label156.Text = "C13"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(10, 369)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(57, 27)
        Me.Label157.TabIndex = 242
        Me.Label157.Text = "C12"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(10, 342)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(57, 26)
        Me.Label158.TabIndex = 241
        Me.Label158.Text = "C11"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(10, 314)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(57, 26)
        Me.Label159.TabIndex = 240
        Me.Label159.Text = "C10"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(10, 286)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(57, 27)
        Me.Label160.TabIndex = 239
        Me.Label160.Text = "C9"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(10, 258)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(57, 27)
        Me.Label161.TabIndex = 238
        Me.Label161.Text = "C8"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(10, 231)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(57, 26)
        Me.Label162.TabIndex = 237
        Me.Label162.Text = "C7"
    End Sub

End Class
