Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSpecialFunctionsAndMatrix0()
        Me.Label240.TabIndex = 30
        Me.Label240.Text = " (1 Hex)"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label241.Location = New System.Drawing.Point(16, 33)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(120, 37)
        Me.Label241.TabIndex = 29
        Me.Label241.Text = "PWM Period"
        Me.GroupBox3.Controls.Add(Me.Label231)
        Me.GroupBox3.Controls.Add(Me.hexSCOGPOMask)
        Me.GroupBox3.Controls.Add(Me.Label227)
        Me.GroupBox3.Controls.Add(Me.Label230)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable15)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable14)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable13)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable12)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable11)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable10)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable09)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable08)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable07)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable06)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable05)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable04)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable03)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable02)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable01)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateTable00)
        Me.GroupBox3.Controls.Add(Me.Label229)
        Me.GroupBox3.Controls.Add(Me.hexSCOPowerOnState)
        Me.GroupBox3.Controls.Add(Me.Label224)
        Me.GroupBox3.Controls.Add(Me.Label226)
        Me.GroupBox3.Controls.Add(Me.hexSCOStateNum)
        Me.GroupBox3.Controls.Add(Me.Label222)
        Me.GroupBox3.Controls.Add(Me.Label223)
        Me.GroupBox3.Controls.Add(Me.hexGPOConfig1)
        Me.GroupBox3.Controls.Add(Me.Label220)
        Me.GroupBox3.Controls.Add(Me.Label221)
        Me.GroupBox3.Controls.Add(Me.hexGPOConfig0)
        Me.GroupBox3.Controls.Add(Me.Label214)
        Me.GroupBox3.Controls.Add(Me.Label216)
        Me.GroupBox3.Controls.Add(Me.hexGPOPowerOnState)
        Me.GroupBox3.Controls.Add(Me.Label218)
        Me.GroupBox3.Controls.Add(Me.Label219)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 310)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(442, 336)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GPO && SCO"
        '
        'Label231
        '
        Me.Label231.Location = New System.Drawing.Point(32, 245)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(74, 26)
        Me.Label231.TabIndex = 82
        Me.Label231.Text = " (16 Hex)"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexSCOGPOMask
        '
        Me.hexSCOGPOMask.Location = New System.Drawing.Point(139, 295)
        Me.hexSCOGPOMask.Name = "hexSCOGPOMask"
        Me.hexSCOGPOMask.Size = New System.Drawing.Size(87, 28)
        Me.hexSCOGPOMask.TabIndex = 81
        Me.hexSCOGPOMask.Value = 0
        '
        'Label227
        '
        Me.Label227.Location = New System.Drawing.Point(245, 290)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(120, 26)
        Me.Label227.TabIndex = 80
        Me.Label227.Text = " (1 Hex)"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.Location = New System.Drawing.Point(12, 295)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(120, 37)
        Me.Label230.TabIndex = 79
        Me.Label230.Text = "SCO GPO Mask"
        '
        'hexSCOStateTable15
        '
        Me.hexSCOStateTable15.Location = New System.Drawing.Point(383, 258)
        Me.hexSCOStateTable15.Name = "hexSCOStateTable15"
        Me.hexSCOStateTable15.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable15.TabIndex = 78
        Me.hexSCOStateTable15.Value = 0
        '
        'hexSCOStateTable14
        '
        Me.hexSCOStateTable14.Location = New System.Drawing.Point(349, 258)
        Me.hexSCOStateTable14.Name = "hexSCOStateTable14"
        Me.hexSCOStateTable14.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable14.TabIndex = 77
        Me.hexSCOStateTable14.Value = 0
        '
        'hexSCOStateTable13
        '
        Me.hexSCOStateTable13.Location = New System.Drawing.Point(313, 258)
        Me.hexSCOStateTable13.Name = "hexSCOStateTable13"
        Me.hexSCOStateTable13.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable13.TabIndex = 76
        Me.hexSCOStateTable13.Value = 0
        '
        'hexSCOStateTable12
        '
        Me.hexSCOStateTable12.Location = New System.Drawing.Point(278, 258)
        Me.hexSCOStateTable12.Name = "hexSCOStateTable12"
        Me.hexSCOStateTable12.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable12.TabIndex = 75
        Me.hexSCOStateTable12.Value = 0
        '
        'hexSCOStateTable11
        '
        Me.hexSCOStateTable11.Location = New System.Drawing.Point(244, 258)
        Me.hexSCOStateTable11.Name = "hexSCOStateTable11"
        Me.hexSCOStateTable11.Size = New System.Drawing.Size(28, 28)
        Me.hexSCOStateTable11.TabIndex = 74
        Me.hexSCOStateTable11.Value = 0
        '
        'hexSCOStateTable10
        '
        Me.hexSCOStateTable10.Location = New System.Drawing.Point(209, 258)
        Me.hexSCOStateTable10.Name = "hexSCOStateTable10"
        Me.hexSCOStateTable10.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable10.TabIndex = 73
        Me.hexSCOStateTable10.Value = 0
        '
        'hexSCOStateTable09
        '
        Me.hexSCOStateTable09.Location = New System.Drawing.Point(174, 258)
        Me.hexSCOStateTable09.Name = "hexSCOStateTable09"
        Me.hexSCOStateTable09.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable09.TabIndex = 72
        Me.hexSCOStateTable09.Value = 0
        '
        'hexSCOStateTable08
        '
        Me.hexSCOStateTable08.Location = New System.Drawing.Point(139, 258)
        Me.hexSCOStateTable08.Name = "hexSCOStateTable08"
        Me.hexSCOStateTable08.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable08.TabIndex = 71
        Me.hexSCOStateTable08.Value = 0
        '
        'hexSCOStateTable07
        '
        Me.hexSCOStateTable07.Location = New System.Drawing.Point(383, 228)
        Me.hexSCOStateTable07.Name = "hexSCOStateTable07"
        Me.hexSCOStateTable07.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable07.TabIndex = 70
        Me.hexSCOStateTable07.Value = 0
        '
        'hexSCOStateTable06
        '
        Me.hexSCOStateTable06.Location = New System.Drawing.Point(349, 228)
        Me.hexSCOStateTable06.Name = "hexSCOStateTable06"
        Me.hexSCOStateTable06.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable06.TabIndex = 69
        Me.hexSCOStateTable06.Value = 0
        '
        'hexSCOStateTable05
        '
        Me.hexSCOStateTable05.Location = New System.Drawing.Point(313, 228)
        Me.hexSCOStateTable05.Name = "hexSCOStateTable05"
        Me.hexSCOStateTable05.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable05.TabIndex = 68
        Me.hexSCOStateTable05.Value = 0
        '
        'hexSCOStateTable04
        '
        Me.hexSCOStateTable04.Location = New System.Drawing.Point(278, 228)
        Me.hexSCOStateTable04.Name = "hexSCOStateTable04"
        Me.hexSCOStateTable04.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable04.TabIndex = 67
        Me.hexSCOStateTable04.Value = 0
        '
        'hexSCOStateTable03
        '
        Me.hexSCOStateTable03.Location = New System.Drawing.Point(244, 228)
        Me.hexSCOStateTable03.Name = "hexSCOStateTable03"
        Me.hexSCOStateTable03.Size = New System.Drawing.Size(28, 28)
        Me.hexSCOStateTable03.TabIndex = 66
        Me.hexSCOStateTable03.Value = 0
        '
        'hexSCOStateTable02
        '
        Me.hexSCOStateTable02.Location = New System.Drawing.Point(209, 228)
        Me.hexSCOStateTable02.Name = "hexSCOStateTable02"
        Me.hexSCOStateTable02.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable02.TabIndex = 65
        Me.hexSCOStateTable02.Value = 0
        '
        'hexSCOStateTable01
        '
        Me.hexSCOStateTable01.Location = New System.Drawing.Point(174, 228)
        Me.hexSCOStateTable01.Name = "hexSCOStateTable01"
        Me.hexSCOStateTable01.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable01.TabIndex = 64
        Me.hexSCOStateTable01.Value = 0
        '
        'hexSCOStateTable00
        '
        Me.hexSCOStateTable00.Location = New System.Drawing.Point(139, 228)
        Me.hexSCOStateTable00.Name = "hexSCOStateTable00"
        Me.hexSCOStateTable00.Size = New System.Drawing.Size(29, 28)
        Me.hexSCOStateTable00.TabIndex = 63
        Me.hexSCOStateTable00.Value = 0
        '
        'Label229
        '
        Me.Label229.Location = New System.Drawing.Point(12, 231)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(120, 25)
        Me.Label229.TabIndex = 35
        Me.Label229.Text = "SCO State Table"
        '
        'hexSCOPowerOnState
        '
        Me.hexSCOPowerOnState.Location = New System.Drawing.Point(139, 194)
        Me.hexSCOPowerOnState.Name = "hexSCOPowerOnState"
        Me.hexSCOPowerOnState.Size = New System.Drawing.Size(87, 28)
        Me.hexSCOPowerOnState.TabIndex = 34
        Me.hexSCOPowerOnState.Value = 0
        '
        'Label224
        '
        Me.Label224.Location = New System.Drawing.Point(245, 194)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(120, 26)
        Me.Label224.TabIndex = 33
        Me.Label224.Text = " (1 Hex)"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.Location = New System.Drawing.Point(12, 194)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(120, 37)
        Me.Label226.TabIndex = 32
        Me.Label226.Text = "SCO Power On State"
        '
        'hexSCOStateNum
        '
        Me.hexSCOStateNum.Location = New System.Drawing.Point(139, 159)
        Me.hexSCOStateNum.Name = "hexSCOStateNum"
        Me.hexSCOStateNum.Size = New System.Drawing.Size(87, 28)
        Me.hexSCOStateNum.TabIndex = 31
        Me.hexSCOStateNum.Value = 0
        '
        'Label222
        '
        Me.Label222.Location = New System.Drawing.Point(245, 159)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(120, 27)
        Me.Label222.TabIndex = 30
        Me.Label222.Text = " (1 Hex)"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.Location = New System.Drawing.Point(12, 159)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(120, 37)
        Me.Label223.TabIndex = 29
        Me.Label223.Text = "SCO State Number"
        '
        'hexGPOConfig1
        '
        Me.hexGPOConfig1.Location = New System.Drawing.Point(139, 110)
        Me.hexGPOConfig1.Name = "hexGPOConfig1"
        Me.hexGPOConfig1.Size = New System.Drawing.Size(87, 27)
        Me.hexGPOConfig1.TabIndex = 27
        Me.hexGPOConfig1.Value = 0
        '
        'Label220
        '
        Me.Label220.Location = New System.Drawing.Point(245, 110)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(120, 26)
        Me.Label220.TabIndex = 26
        Me.Label220.Text = " (1 Hex)"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.Location = New System.Drawing.Point(10, 110)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(120, 37)
        Me.Label221.TabIndex = 25
        Me.Label221.Text = "GPO Config1"
        '
        'hexGPOConfig0
        '
        Me.hexGPOConfig0.Location = New System.Drawing.Point(139, 75)
        Me.hexGPOConfig0.Name = "hexGPOConfig0"
        Me.hexGPOConfig0.Size = New System.Drawing.Size(87, 28)
        Me.hexGPOConfig0.TabIndex = 24
        Me.hexGPOConfig0.Value = 0
        '
        'Label214
        '
        Me.Label214.Location = New System.Drawing.Point(245, 75)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(120, 27)
        Me.Label214.TabIndex = 23
        Me.Label214.Text = " (1 Hex)"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.Location = New System.Drawing.Point(10, 75)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(120, 37)
        Me.Label216.TabIndex = 22
        Me.Label216.Text = "GPO Config0"
        '
        'hexGPOPowerOnState
        '
        Me.hexGPOPowerOnState.Location = New System.Drawing.Point(139, 37)
        Me.hexGPOPowerOnState.Name = "hexGPOPowerOnState"
        Me.hexGPOPowerOnState.Size = New System.Drawing.Size(87, 28)
        Me.hexGPOPowerOnState.TabIndex = 17
        Me.hexGPOPowerOnState.Value = 0
        '
        'Label218
        '
        Me.Label218.Location = New System.Drawing.Point(245, 38)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(120, 27)
        Me.Label218.TabIndex = 14
        Me.Label218.Text = " (1 Hex)"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.Location = New System.Drawing.Point(12, 38)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(133, 37)
        Me.Label219.TabIndex = 0
        Me.Label219.Text = "GPO Power On State"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.cboRFnMode)
        Me.GroupBox2.Controls.Add(Me.cboLFnMode)
        Me.GroupBox2.Controls.Add(Me.Label213)
        Me.GroupBox2.Controls.Add(Me.Label217)
        Me.GroupBox2.Location = New System.Drawing.Point(20, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(442, 285)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "LFn and RFn"
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(100, 108)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(303, 37)
        Me.Label28.TabIndex = 33
        Me.Label28.Text = "SK5100 V1.05 and SK5101 V1.03 or later supoorts RFn Level mode only"
        '
        'cboRFnMode
        '
        Me.cboRFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRFnMode.FormattingEnabled = True
        Me.cboRFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
        Me.cboRFnMode.Location = New System.Drawing.Point(103, 72)
        Me.cboRFnMode.Name = "cboRFnMode"
        Me.cboRFnMode.Size = New System.Drawing.Size(145, 24)
        Me.cboRFnMode.TabIndex = 25
        '
        'cboLFnMode
        '
        Me.cboLFnMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLFnMode.FormattingEnabled = True
        Me.cboLFnMode.Items.AddRange(New Object() {"Level", "Toggle"})
        Me.cboLFnMode.Location = New System.Drawing.Point(103, 30)
        Me.cboLFnMode.Name = "cboLFnMode"
        Me.cboLFnMode.Size = New System.Drawing.Size(145, 24)
        Me.cboLFnMode.TabIndex = 8
        '
        'Label213
        '
        Me.Label213.Location = New System.Drawing.Point(10, 75)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(120, 37)
        Me.Label213.TabIndex = 22
        Me.Label213.Text = "RFn Mode"
        '
        'Label217
        '
        Me.Label217.Location = New System.Drawing.Point(10, 35)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(120, 37)
        Me.Label217.TabIndex = 0
        Me.Label217.Text = "LFn Mode"
        '
        'tpgMatrix0
        '
        Me.tpgMatrix0.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix3)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix2)
        Me.tpgMatrix0.Controls.Add(Me.btnCopyToMatrix1)
        Me.tpgMatrix0.Controls.Add(Me.btnClearMatrix0)
        Me.tpgMatrix0.Controls.Add(Me.Label244)
        Me.tpgMatrix0.Controls.Add(Me.Label245)
        Me.tpgMatrix0.Controls.Add(Me.Label117)
        Me.tpgMatrix0.Controls.Add(Me.Label116)
        Me.tpgMatrix0.Controls.Add(Me.Label115)
        Me.tpgMatrix0.Controls.Add(Me.Label114)
        Me.tpgMatrix0.Controls.Add(Me.Label113)
        Me.tpgMatrix0.Controls.Add(Me.Label112)
        Me.tpgMatrix0.Controls.Add(Me.Label111)
        Me.tpgMatrix0.Controls.Add(Me.Label110)
        Me.tpgMatrix0.Controls.Add(Me.Label109)
        Me.tpgMatrix0.Controls.Add(Me.Label108)
        Me.tpgMatrix0.Controls.Add(Me.Label107)
        Me.tpgMatrix0.Controls.Add(Me.Label106)
        Me.tpgMatrix0.Controls.Add(Me.Label105)
        Me.tpgMatrix0.Controls.Add(Me.Label104)
        Me.tpgMatrix0.Controls.Add(Me.Label103)
        Me.tpgMatrix0.Controls.Add(Me.Label102)
        Me.tpgMatrix0.Controls.Add(Me.Label101)
        Me.tpgMatrix0.Controls.Add(Me.Label100)
        Me.tpgMatrix0.Controls.Add(Me.Label86)
        Me.tpgMatrix0.Controls.Add(Me.Label87)
        Me.tpgMatrix0.Controls.Add(Me.Label94)
        Me.tpgMatrix0.Controls.Add(Me.Label95)
        Me.tpgMatrix0.Controls.Add(Me.Label96)
        Me.tpgMatrix0.Controls.Add(Me.Label97)
        Me.tpgMatrix0.Controls.Add(Me.Label98)
        Me.tpgMatrix0.Controls.Add(Me.Label99)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key145)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key146)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key147)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key148)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key149)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key150)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key151)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key152)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key153)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key154)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key155)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key156)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key157)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key158)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key159)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key160)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key33)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key34)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key35)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key36)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key37)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key38)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key39)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key40)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key137)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key138)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key139)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key140)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key141)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key142)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key143)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key144)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key129)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key130)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key131)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key132)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key133)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key134)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key135)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key136)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key121)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key122)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key123)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key124)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key125)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key126)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key127)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key128)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key113)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key114)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key115)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key116)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key117)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key118)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key119)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key120)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key105)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key106)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key107)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key108)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key109)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key110)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key111)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key112)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key97)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key98)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key99)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key100)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key101)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key102)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key103)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key104)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key89)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key90)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key91)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key92)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key93)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key94)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key95)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key96)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key81)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key82)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key83)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key84)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key85)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key86)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key87)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key88)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key73)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key74)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key75)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key76)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key77)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key78)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key79)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key80)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key65)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key66)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key67)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key68)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key69)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key70)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key71)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key72)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key57)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key58)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key59)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key60)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key61)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key62)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key63)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key64)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key49)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key50)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key51)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key52)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key53)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key54)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key55)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key56)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key41)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key42)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key43)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key44)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key45)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key46)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key47)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key48)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key25)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key26)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key27)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key28)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key29)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key30)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key31)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key32)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key17)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key18)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key19)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key20)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key21)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key22)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key23)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key24)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key9)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key10)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key11)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key12)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key13)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key14)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key15)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key16)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key8)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key7)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key6)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key5)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key4)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key3)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key2)
        Me.tpgMatrix0.Controls.Add(Me.UcfabMatrix0Key1)
        Me.tpgMatrix0.Location = New System.Drawing.Point(4, 46)
        Me.tpgMatrix0.Name = "tpgMatrix0"
        Me.tpgMatrix0.Size = New System.Drawing.Size(192, 50)
        Me.tpgMatrix0.TabIndex = 1
        Me.tpgMatrix0.Text = "Matrix 0"
        Me.tpgMatrix0.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix3
        '
        Me.btnCopyToMatrix3.Location = New System.Drawing.Point(624, 620)
        Me.btnCopyToMatrix3.Name = "btnCopyToMatrix3"
        Me.btnCopyToMatrix3.Size = New System.Drawing.Size(131, 26)
        Me.btnCopyToMatrix3.TabIndex = 241
        Me.btnCopyToMatrix3.Text = "Copy to Matrix3"
        Me.btnCopyToMatrix3.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix2
        '
        Me.btnCopyToMatrix2.Location = New System.Drawing.Point(486, 620)
        Me.btnCopyToMatrix2.Name = "btnCopyToMatrix2"
        Me.btnCopyToMatrix2.Size = New System.Drawing.Size(131, 26)
        Me.btnCopyToMatrix2.TabIndex = 240
        Me.btnCopyToMatrix2.Text = "Copy to Matrix2"
        Me.btnCopyToMatrix2.UseVisualStyleBackColor = True
        '
        'btnCopyToMatrix1
        '
        Me.btnCopyToMatrix1.Location = New System.Drawing.Point(348, 620)
        Me.btnCopyToMatrix1.Name = "btnCopyToMatrix1"
        Me.btnCopyToMatrix1.Size = New System.Drawing.Size(131, 26)
        Me.btnCopyToMatrix1.TabIndex = 239
        Me.btnCopyToMatrix1.Text = "Copy to Matrix1"
        Me.btnCopyToMatrix1.UseVisualStyleBackColor = True
        '
        'btnClearMatrix0
        '
        Me.btnClearMatrix0.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnClearMatrix0.Location = New System.Drawing.Point(86, 620)
        Me.btnClearMatrix0.Name = "btnClearMatrix0"
        Me.btnClearMatrix0.Size = New System.Drawing.Size(131, 26)
        Me.btnClearMatrix0.TabIndex = 238
        Me.btnClearMatrix0.Text = "Clear Matrix0"
        Me.btnClearMatrix0.UseVisualStyleBackColor = True
        '
        'Label244
        '
        Me.Label244.Location = New System.Drawing.Point(10, 563)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(57, 27)
        Me.Label244.TabIndex = 229
        Me.Label244.Text = "C19"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.Location = New System.Drawing.Point(10, 535)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(57, 27)
        Me.Label245.TabIndex = 220
        Me.Label245.Text = "C18"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(10, 508)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(57, 26)
        Me.Label117.TabIndex = 211
        Me.Label117.Text = "C17"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(10, 480)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(57, 27)
        Me.Label116.TabIndex = 202
        Me.Label116.Text = "C16"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(10, 452)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(57, 27)
        Me.Label115.TabIndex = 193
        Me.Label115.Text = "C15"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(10, 425)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(57, 26)
        Me.Label114.TabIndex = 184
        Me.Label114.Text = "C14"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(10, 397)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(57, 26)
        Me.Label113.TabIndex = 175
        Me.Label113.Text = "C13"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(10, 369)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(57, 27)
        Me.Label112.TabIndex = 166
        Me.Label112.Text = "C12"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(10, 342)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(57, 26)
        Me.Label111.TabIndex = 157
        Me.Label111.Text = "C11"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(10, 314)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(57, 26)
        Me.Label110.TabIndex = 148
        Me.Label110.Text = "C10"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(10, 286)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(57, 27)
        Me.Label109.TabIndex = 139
        Me.Label109.Text = "C9"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(10, 258)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(57, 27)
        Me.Label108.TabIndex = 130
        Me.Label108.Text = "C8"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(10, 231)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(57, 26)
        Me.Label107.TabIndex = 121
        Me.Label107.Text = "C7"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(10, 203)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(57, 27)
        Me.Label106.TabIndex = 112
        Me.Label106.Text = "C6"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.Location = New System.Drawing.Point(10, 175)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(57, 27)
        Me.Label105.TabIndex = 103
        Me.Label105.Text = "C5"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(10, 148)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(57, 26)
        Me.Label104.TabIndex = 94
        Me.Label104.Text = "C4"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(10, 120)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(57, 27)
        Me.Label103.TabIndex = 85
        Me.Label103.Text = "C3"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(10, 92)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(57, 27)
        Me.Label102.TabIndex = 76
        Me.Label102.Text = "C2"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(10, 65)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(57, 26)
        Me.Label101.TabIndex = 67
        Me.Label101.Text = "C1"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(10, 37)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(57, 26)
        Me.Label100.TabIndex = 58
        Me.Label100.Text = "C0"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(1027, 9)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(67, 27)
        Me.Label86.TabIndex = 49
        Me.Label86.Text = "R7"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(893, 9)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(67, 27)
        Me.Label87.TabIndex = 48
        Me.Label87.Text = "R6"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(758, 9)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(68, 27)
        Me.Label94.TabIndex = 47
        Me.Label94.Text = "R5"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(624, 9)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(67, 27)
        Me.Label95.TabIndex = 46
        Me.Label95.Text = "R4"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(490, 9)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(67, 27)
        Me.Label96.TabIndex = 45
        Me.Label96.Text = "R3"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(355, 9)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(67, 27)
        Me.Label97.TabIndex = 44
        Me.Label97.Text = "R2"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(221, 9)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(67, 27)
        Me.Label98.TabIndex = 43
        Me.Label98.Text = "R1"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(86, 9)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(68, 27)
        Me.Label99.TabIndex = 42
        Me.Label99.Text = "R0"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'UcfabMatrix0Key145
        '
        Me.UcfabMatrix0Key145.Location = New System.Drawing.Point(1027, 563)
        Me.UcfabMatrix0Key145.Name = "UcfabMatrix0Key145"
        Me.UcfabMatrix0Key145.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key145.TabIndex = 237
        Me.UcfabMatrix0Key145.Tag = "9F"
        '
        'UcfabMatrix0Key146
        '
        Me.UcfabMatrix0Key146.Location = New System.Drawing.Point(893, 563)
        Me.UcfabMatrix0Key146.Name = "UcfabMatrix0Key146"
        Me.UcfabMatrix0Key146.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key146.TabIndex = 236
        Me.UcfabMatrix0Key146.Tag = "9E"
        '
        'UcfabMatrix0Key147
        '
        Me.UcfabMatrix0Key147.Location = New System.Drawing.Point(758, 563)
        Me.UcfabMatrix0Key147.Name = "UcfabMatrix0Key147"
        Me.UcfabMatrix0Key147.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key147.TabIndex = 235
        Me.UcfabMatrix0Key147.Tag = "9D"
        '
        'UcfabMatrix0Key148
        '
        Me.UcfabMatrix0Key148.Location = New System.Drawing.Point(624, 563)
        Me.UcfabMatrix0Key148.Name = "UcfabMatrix0Key148"
        Me.UcfabMatrix0Key148.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key148.TabIndex = 234
        Me.UcfabMatrix0Key148.Tag = "9C"
        '
        'UcfabMatrix0Key149
        '
        Me.UcfabMatrix0Key149.Location = New System.Drawing.Point(490, 563)
        Me.UcfabMatrix0Key149.Name = "UcfabMatrix0Key149"
        Me.UcfabMatrix0Key149.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key149.TabIndex = 233
        Me.UcfabMatrix0Key149.Tag = "9B"
        '
        'UcfabMatrix0Key150
        '
        Me.UcfabMatrix0Key150.Location = New System.Drawing.Point(355, 563)
        Me.UcfabMatrix0Key150.Name = "UcfabMatrix0Key150"
        Me.UcfabMatrix0Key150.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key150.TabIndex = 232
        Me.UcfabMatrix0Key150.Tag = "9A"
        '
        'UcfabMatrix0Key151
        '
        Me.UcfabMatrix0Key151.Location = New System.Drawing.Point(221, 563)
        Me.UcfabMatrix0Key151.Name = "UcfabMatrix0Key151"
        Me.UcfabMatrix0Key151.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key151.TabIndex = 231
        Me.UcfabMatrix0Key151.Tag = "99"
        '
        'UcfabMatrix0Key152
        '
        Me.UcfabMatrix0Key152.Location = New System.Drawing.Point(86, 563)
        Me.UcfabMatrix0Key152.Name = "UcfabMatrix0Key152"
        Me.UcfabMatrix0Key152.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key152.TabIndex = 230
        Me.UcfabMatrix0Key152.Tag = "98"
        '
        'UcfabMatrix0Key153
        '
        Me.UcfabMatrix0Key153.Location = New System.Drawing.Point(1027, 535)
        Me.UcfabMatrix0Key153.Name = "UcfabMatrix0Key153"
        Me.UcfabMatrix0Key153.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key153.TabIndex = 228
        Me.UcfabMatrix0Key153.Tag = "97"
        '
        'UcfabMatrix0Key154
        '
        Me.UcfabMatrix0Key154.Location = New System.Drawing.Point(893, 535)
        Me.UcfabMatrix0Key154.Name = "UcfabMatrix0Key154"
        Me.UcfabMatrix0Key154.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key154.TabIndex = 227
        Me.UcfabMatrix0Key154.Tag = "96"
        '
        'UcfabMatrix0Key155
        '
        Me.UcfabMatrix0Key155.Location = New System.Drawing.Point(758, 535)
        Me.UcfabMatrix0Key155.Name = "UcfabMatrix0Key155"
        Me.UcfabMatrix0Key155.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key155.TabIndex = 226
        Me.UcfabMatrix0Key155.Tag = "95"
        '
        'UcfabMatrix0Key156
        '
        Me.UcfabMatrix0Key156.Location = New System.Drawing.Point(624, 535)
        Me.UcfabMatrix0Key156.Name = "UcfabMatrix0Key156"
        Me.UcfabMatrix0Key156.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key156.TabIndex = 225
        Me.UcfabMatrix0Key156.Tag = "94"
        '
        'UcfabMatrix0Key157
        '
        Me.UcfabMatrix0Key157.Location = New System.Drawing.Point(490, 535)
        Me.UcfabMatrix0Key157.Name = "UcfabMatrix0Key157"
        Me.UcfabMatrix0Key157.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key157.TabIndex = 224
        Me.UcfabMatrix0Key157.Tag = "93"
        '
        'UcfabMatrix0Key158
        '
        Me.UcfabMatrix0Key158.Location = New System.Drawing.Point(355, 535)
        Me.UcfabMatrix0Key158.Name = "UcfabMatrix0Key158"
        Me.UcfabMatrix0Key158.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key158.TabIndex = 223
        Me.UcfabMatrix0Key158.Tag = "92"
        '
        'UcfabMatrix0Key159
        '
        Me.UcfabMatrix0Key159.Location = New System.Drawing.Point(221, 535)
        Me.UcfabMatrix0Key159.Name = "UcfabMatrix0Key159"
        Me.UcfabMatrix0Key159.Size = New System.Drawing.Size(134, 28)
        Me.UcfabMatrix0Key159.TabIndex = 222
        Me.UcfabMatrix0Key159.Tag = "91"
        '
        'UcfabMatrix0Key160
        '
        Me.UcfabMatrix0Key160.Location = New System.Drawing.Point(86, 535)
        Me.UcfabMatrix0Key160.Name = "UcfabMatrix0Key160"
        Me.UcfabMatrix0Key160.Size = New System.Drawing.Size(135, 28)
        Me.UcfabMatrix0Key160.TabIndex = 221
        Me.UcfabMatrix0Key160.Tag = "90"
    End Sub
End Class
