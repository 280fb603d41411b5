Partial Public Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeHeaderAndSpecialFunctions()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey138 = New FlexKeyMatrixEditor.UCFABMacroKey
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuNew = New System.Windows.Forms.MenuItem
        Me.mnuOpen = New System.Windows.Forms.MenuItem
        Me.mnuSave = New System.Windows.Forms.MenuItem
        Me.mnuSaveAs = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuImportMatrixFrom = New System.Windows.Forms.MenuItem
        Me.mnuExitSeparator = New System.Windows.Forms.MenuItem
        Me.mnuExit = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuAbout = New System.Windows.Forms.MenuItem
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.Label204 = New System.Windows.Forms.Label
        Me.Label205 = New System.Windows.Forms.Label
        Me.Label206 = New System.Windows.Forms.Label
        Me.Label207 = New System.Windows.Forms.Label
        Me.Label210 = New System.Windows.Forms.Label
        Me.Label211 = New System.Windows.Forms.Label
        Me.UcHexTextBox31 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.UcHexTextBox32 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.UcHexTextBox33 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.UcHexTextBox34 = New FlexKeyMatrixEditor.UCHexTextBox
        Me.ImportFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.tabFAB.SuspendLayout()
        Me.tpgHeader.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpgSFunc.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.tpgMatrix0.SuspendLayout()
        Me.tpgMatrix1.SuspendLayout()
        Me.tpgMatrix2.SuspendLayout()
        Me.tpgMatrix3.SuspendLayout()
        Me.tpgMacroKeys0.SuspendLayout()
        Me.tpgMacroKeys1.SuspendLayout()
        Me.tpgMacroKeys2.SuspendLayout()
        Me.tpgMacroKeys3.SuspendLayout()
        Me.tpgMacroKeys4.SuspendLayout()
        Me.tpgMacroKeys5.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabFAB
        '
        Me.tabFAB.Controls.Add(Me.tpgHeader)
        Me.tabFAB.Controls.Add(Me.tpgSFunc)
        Me.tabFAB.Controls.Add(Me.tpgMatrix0)
        Me.tabFAB.Controls.Add(Me.tpgMatrix1)
        Me.tabFAB.Controls.Add(Me.tpgMatrix2)
        Me.tabFAB.Controls.Add(Me.tpgMatrix3)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys0)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys1)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys2)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys3)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys4)
        Me.tabFAB.Controls.Add(Me.tpgMacroKeys5)
        Me.tabFAB.Location = New System.Drawing.Point(1, 1)
        Me.tabFAB.Multiline = True
        Me.tabFAB.Name = "tabFAB"
        Me.tabFAB.SelectedIndex = 0
        Me.tabFAB.Size = New System.Drawing.Size(1219, 746)
        Me.tabFAB.TabIndex = 0
        '
        'tpgHeader
        '
        Me.tpgHeader.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.tpgHeader.Controls.Add(Me.PictureBox1)
        Me.tpgHeader.Controls.Add(Me.GroupBox4)
        Me.tpgHeader.Controls.Add(Me.GroupBox1)
        Me.tpgHeader.Location = New System.Drawing.Point(4, 25)
        Me.tpgHeader.Name = "tpgHeader"
        Me.tpgHeader.Size = New System.Drawing.Size(1211, 717)
        Me.tpgHeader.TabIndex = 0
        Me.tpgHeader.Text = "Header Registers"
        Me.tpgHeader.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(976, 33)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(177, 58)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.hexDebounceUpTime)
        Me.GroupBox4.Controls.Add(Me.Label199)
        Me.GroupBox4.Controls.Add(Me.Label201)
        Me.GroupBox4.Controls.Add(Me.hexReserved21)
        Me.GroupBox4.Controls.Add(Me.hexReserved20)
        Me.GroupBox4.Controls.Add(Me.hexDebounceDownTime)
        Me.GroupBox4.Controls.Add(Me.Label225)
        Me.GroupBox4.Controls.Add(Me.Label228)
        Me.GroupBox4.Controls.Add(Me.Label233)
        Me.GroupBox4.Controls.Add(Me.Label235)
        Me.GroupBox4.Location = New System.Drawing.Point(496, 18)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(441, 244)
        Me.GroupBox4.TabIndex = 3
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Keyboard Control Registers"
        '
        'hexDebounceUpTime
        '
        Me.hexDebounceUpTime.Location = New System.Drawing.Point(163, 75)
        Me.hexDebounceUpTime.Name = "hexDebounceUpTime"
        Me.hexDebounceUpTime.Size = New System.Drawing.Size(87, 28)
        Me.hexDebounceUpTime.TabIndex = 24
        Me.hexDebounceUpTime.Value = CType(0, Long)
        '
        'Label199
        '
        Me.Label199.Location = New System.Drawing.Point(269, 75)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(120, 27)
        Me.Label199.TabIndex = 23
        Me.Label199.Text = " (1 Hex)"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.Location = New System.Drawing.Point(10, 75)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(120, 37)
        Me.Label201.TabIndex = 22
        Me.Label201.Text = "Debounce Up Time (times)"
        '
        'hexReserved21
        '
        Me.hexReserved21.Location = New System.Drawing.Point(199, 115)
        Me.hexReserved21.Name = "hexReserved21"
        Me.hexReserved21.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved21.TabIndex = 20
        Me.hexReserved21.Value = CType(0, Long)
        '
        'hexReserved20
        '
        Me.hexReserved20.Location = New System.Drawing.Point(163, 115)
        Me.hexReserved20.Name = "hexReserved20"
        Me.hexReserved20.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved20.TabIndex = 19
        Me.hexReserved20.Value = CType(0, Long)
        '
        'hexDebounceDownTime
        '
        Me.hexDebounceDownTime.Location = New System.Drawing.Point(163, 37)
        Me.hexDebounceDownTime.Name = "hexDebounceDownTime"
        Me.hexDebounceDownTime.Size = New System.Drawing.Size(87, 28)
        Me.hexDebounceDownTime.TabIndex = 17
        Me.hexDebounceDownTime.Value = CType(0, Long)
        '
        'Label225
        '
        Me.Label225.Location = New System.Drawing.Point(269, 114)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(67, 27)
        Me.Label225.TabIndex = 16
        Me.Label225.Text = " (2 Hex)"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.Location = New System.Drawing.Point(269, 37)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(120, 26)
        Me.Label228.TabIndex = 14
        Me.Label228.Text = " (1 Hex)"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.Location = New System.Drawing.Point(10, 118)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(86, 26)
        Me.Label233.TabIndex = 3
        Me.Label233.Text = "Reserved2:"
        '
        'Label235
        '
        Me.Label235.Location = New System.Drawing.Point(10, 35)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(120, 37)
        Me.Label235.TabIndex = 0
        Me.Label235.Text = "Debounce Down Time (times)"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.hexReserved17)
        Me.GroupBox1.Controls.Add(Me.hexReserved16)
        Me.GroupBox1.Controls.Add(Me.hexReserved15)
        Me.GroupBox1.Controls.Add(Me.hexReserved14)
        Me.GroupBox1.Controls.Add(Me.hexReserved13)
        Me.GroupBox1.Controls.Add(Me.hexReserved12)
        Me.GroupBox1.Controls.Add(Me.hexReserved11)
        Me.GroupBox1.Controls.Add(Me.hexReserved10)
        Me.GroupBox1.Controls.Add(Me.Label197)
        Me.GroupBox1.Controls.Add(Me.Label198)
        Me.GroupBox1.Controls.Add(Me.hexMfrData19)
        Me.GroupBox1.Controls.Add(Me.hexMfrData18)
        Me.GroupBox1.Controls.Add(Me.hexMfrData17)
        Me.GroupBox1.Controls.Add(Me.hexMfrData16)
        Me.GroupBox1.Controls.Add(Me.hexMfrData15)
        Me.GroupBox1.Controls.Add(Me.hexMfrData14)
        Me.GroupBox1.Controls.Add(Me.hexMfrData13)
        Me.GroupBox1.Controls.Add(Me.hexMfrData12)
        Me.GroupBox1.Controls.Add(Me.hexMfrData11)
        Me.GroupBox1.Controls.Add(Me.hexMfrData10)
        Me.GroupBox1.Controls.Add(Me.hexMfrData9)
        Me.GroupBox1.Controls.Add(Me.hexMfrData8)
        Me.GroupBox1.Controls.Add(Me.hexMfrData7)
        Me.GroupBox1.Controls.Add(Me.hexMfrData6)
        Me.GroupBox1.Controls.Add(Me.hexMfrData5)
        Me.GroupBox1.Controls.Add(Me.hexMfrData4)
        Me.GroupBox1.Controls.Add(Me.hexMfrData3)
        Me.GroupBox1.Controls.Add(Me.hexMfrData2)
        Me.GroupBox1.Controls.Add(Me.hexMfrData1)
        Me.GroupBox1.Controls.Add(Me.hexReserved06)
        Me.GroupBox1.Controls.Add(Me.hexReserved05)
        Me.GroupBox1.Controls.Add(Me.hexReserved04)
        Me.GroupBox1.Controls.Add(Me.hexReserved03)
        Me.GroupBox1.Controls.Add(Me.hexReserved02)
        Me.GroupBox1.Controls.Add(Me.hexReserved01)
        Me.GroupBox1.Controls.Add(Me.hexReserved00)
        Me.GroupBox1.Controls.Add(Me.hexMfrData0)
        Me.GroupBox1.Controls.Add(Me.hexFormatID)
        Me.GroupBox1.Controls.Add(Me.Label209)
        Me.GroupBox1.Controls.Add(Me.Label208)
        Me.GroupBox1.Controls.Add(Me.Label203)
        Me.GroupBox1.Controls.Add(Me.Label202)
        Me.GroupBox1.Controls.Add(Me.Label200)
        Me.GroupBox1.Controls.Add(Me.Label196)
        Me.GroupBox1.Location = New System.Drawing.Point(19, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(442, 244)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Header"
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(182, 65)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 26)
        Me.Label35.TabIndex = 64
        Me.Label35.Text = "(1 Hex)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(10, 70)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(72, 27)
        Me.Label34.TabIndex = 63
        Me.Label34.Text = "Revision"
        '
        'hexReserved17
        '
        Me.hexReserved17.Location = New System.Drawing.Point(332, 208)
        Me.hexReserved17.Name = "hexReserved17"
        Me.hexReserved17.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved17.TabIndex = 62
        Me.hexReserved17.Value = CType(0, Long)
        '
        'hexReserved16
        '
        Me.hexReserved16.Location = New System.Drawing.Point(299, 208)
        Me.hexReserved16.Name = "hexReserved16"
        Me.hexReserved16.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved16.TabIndex = 61
        Me.hexReserved16.Value = CType(0, Long)
        '
        'hexReserved15
        '
        Me.hexReserved15.Location = New System.Drawing.Point(263, 208)
        Me.hexReserved15.Name = "hexReserved15"
        Me.hexReserved15.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved15.TabIndex = 60
        Me.hexReserved15.Value = CType(0, Long)
        '
        'hexReserved14
        '
        Me.hexReserved14.Location = New System.Drawing.Point(228, 208)
        Me.hexReserved14.Name = "hexReserved14"
        Me.hexReserved14.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved14.TabIndex = 59
        Me.hexReserved14.Value = CType(0, Long)
        '
        'hexReserved13
        '
        Me.hexReserved13.Location = New System.Drawing.Point(193, 208)
        Me.hexReserved13.Name = "hexReserved13"
        Me.hexReserved13.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved13.TabIndex = 58
        Me.hexReserved13.Value = CType(0, Long)
        '
        'hexReserved12
        '
        Me.hexReserved12.Location = New System.Drawing.Point(158, 208)
        Me.hexReserved12.Name = "hexReserved12"
        Me.hexReserved12.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved12.TabIndex = 57
        Me.hexReserved12.Value = CType(0, Long)
        '
        'hexReserved11
        '
        Me.hexReserved11.Location = New System.Drawing.Point(124, 208)
        Me.hexReserved11.Name = "hexReserved11"
        Me.hexReserved11.Size = New System.Drawing.Size(28, 27)
        Me.hexReserved11.TabIndex = 56
        Me.hexReserved11.Value = CType(0, Long)
        '
        'hexReserved10
        '
        Me.hexReserved10.Location = New System.Drawing.Point(89, 208)
        Me.hexReserved10.Name = "hexReserved10"
        Me.hexReserved10.Size = New System.Drawing.Size(29, 27)
        Me.hexReserved10.TabIndex = 55
        Me.hexReserved10.Value = CType(0, Long)
        '
        'Label197
        '
        Me.Label197.Location = New System.Drawing.Point(368, 205)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(62, 27)
        Me.Label197.TabIndex = 54
        Me.Label197.Text = " (8 Hex)"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.Location = New System.Drawing.Point(10, 211)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(86, 27)
        Me.Label198.TabIndex = 53
        Me.Label198.Text = "Reserved1"
        '
        'hexMfrData19
        '
        Me.hexMfrData19.Location = New System.Drawing.Point(402, 168)
        Me.hexMfrData19.Name = "hexMfrData19"
        Me.hexMfrData19.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData19.TabIndex = 52
        Me.hexMfrData19.Value = CType(0, Long)
        '
        'hexMfrData18
        '
        Me.hexMfrData18.Location = New System.Drawing.Point(367, 168)
        Me.hexMfrData18.Name = "hexMfrData18"
        Me.hexMfrData18.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData18.TabIndex = 51
        Me.hexMfrData18.Value = CType(0, Long)
        '
        'hexMfrData17
        '
        Me.hexMfrData17.Location = New System.Drawing.Point(332, 168)
        Me.hexMfrData17.Name = "hexMfrData17"
        Me.hexMfrData17.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData17.TabIndex = 50
        Me.hexMfrData17.Value = CType(0, Long)
        '
        'hexMfrData16
        '
        Me.hexMfrData16.Location = New System.Drawing.Point(298, 168)
        Me.hexMfrData16.Name = "hexMfrData16"
        Me.hexMfrData16.Size = New System.Drawing.Size(28, 28)
        Me.hexMfrData16.TabIndex = 49
        Me.hexMfrData16.Value = CType(0, Long)
        '
        'hexMfrData15
        '
        Me.hexMfrData15.Location = New System.Drawing.Point(263, 168)
        Me.hexMfrData15.Name = "hexMfrData15"
        Me.hexMfrData15.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData15.TabIndex = 48
        Me.hexMfrData15.Value = CType(0, Long)
        '
        'hexMfrData14
        '
        Me.hexMfrData14.Location = New System.Drawing.Point(228, 168)
        Me.hexMfrData14.Name = "hexMfrData14"
        Me.hexMfrData14.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData14.TabIndex = 47
        Me.hexMfrData14.Value = CType(0, Long)
        '
        'hexMfrData13
        '
        Me.hexMfrData13.Location = New System.Drawing.Point(193, 168)
        Me.hexMfrData13.Name = "hexMfrData13"
        Me.hexMfrData13.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData13.TabIndex = 46
        Me.hexMfrData13.Value = CType(0, Long)
        '
        'hexMfrData12
        '
        Me.hexMfrData12.Location = New System.Drawing.Point(158, 168)
        Me.hexMfrData12.Name = "hexMfrData12"
        Me.hexMfrData12.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData12.TabIndex = 45
        Me.hexMfrData12.Value = CType(0, Long)
        '
        'hexMfrData11
        '
        Me.hexMfrData11.Location = New System.Drawing.Point(124, 168)
        Me.hexMfrData11.Name = "hexMfrData11"
        Me.hexMfrData11.Size = New System.Drawing.Size(28, 28)
        Me.hexMfrData11.TabIndex = 44
        Me.hexMfrData11.Value = CType(0, Long)
        '
        'hexMfrData10
        '
        Me.hexMfrData10.Location = New System.Drawing.Point(89, 168)
        Me.hexMfrData10.Name = "hexMfrData10"
        Me.hexMfrData10.Size = New System.Drawing.Size(29, 28)
        Me.hexMfrData10.TabIndex = 43
        Me.hexMfrData10.Value = CType(0, Long)
        '
        'hexMfrData9
        '
        Me.hexMfrData9.Location = New System.Drawing.Point(402, 141)
        Me.hexMfrData9.Name = "hexMfrData9"
        Me.hexMfrData9.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData9.TabIndex = 42
        Me.hexMfrData9.Value = CType(0, Long)
        '
        'hexMfrData8
        '
        Me.hexMfrData8.Location = New System.Drawing.Point(367, 141)
        Me.hexMfrData8.Name = "hexMfrData8"
        Me.hexMfrData8.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData8.TabIndex = 41
        Me.hexMfrData8.Value = CType(0, Long)
        '
        'hexMfrData7
        '
        Me.hexMfrData7.Location = New System.Drawing.Point(332, 141)
        Me.hexMfrData7.Name = "hexMfrData7"
        Me.hexMfrData7.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData7.TabIndex = 40
        Me.hexMfrData7.Value = CType(0, Long)
        '
        'hexMfrData6
        '
        Me.hexMfrData6.Location = New System.Drawing.Point(298, 141)
        Me.hexMfrData6.Name = "hexMfrData6"
        Me.hexMfrData6.Size = New System.Drawing.Size(28, 27)
        Me.hexMfrData6.TabIndex = 39
        Me.hexMfrData6.Value = CType(0, Long)
        '
        'hexMfrData5
        '
        Me.hexMfrData5.Location = New System.Drawing.Point(263, 141)
        Me.hexMfrData5.Name = "hexMfrData5"
        Me.hexMfrData5.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData5.TabIndex = 38
        Me.hexMfrData5.Value = CType(0, Long)
        '
        'hexMfrData4
        '
        Me.hexMfrData4.Location = New System.Drawing.Point(228, 141)
        Me.hexMfrData4.Name = "hexMfrData4"
        Me.hexMfrData4.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData4.TabIndex = 37
        Me.hexMfrData4.Value = CType(0, Long)
        '
        'hexMfrData3
        '
        Me.hexMfrData3.Location = New System.Drawing.Point(193, 141)
        Me.hexMfrData3.Name = "hexMfrData3"
        Me.hexMfrData3.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData3.TabIndex = 36
        Me.hexMfrData3.Value = CType(0, Long)
        '
        'hexMfrData2
        '
        Me.hexMfrData2.Location = New System.Drawing.Point(158, 141)
        Me.hexMfrData2.Name = "hexMfrData2"
        Me.hexMfrData2.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData2.TabIndex = 35
        Me.hexMfrData2.Value = CType(0, Long)
        '
        'hexMfrData1
        '
        Me.hexMfrData1.Location = New System.Drawing.Point(124, 141)
        Me.hexMfrData1.Name = "hexMfrData1"
        Me.hexMfrData1.Size = New System.Drawing.Size(28, 27)
        Me.hexMfrData1.TabIndex = 34
        Me.hexMfrData1.Value = CType(0, Long)
        '
        'hexReserved06
        '
        Me.hexReserved06.Location = New System.Drawing.Point(263, 100)
        Me.hexReserved06.Name = "hexReserved06"
        Me.hexReserved06.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved06.TabIndex = 33
        Me.hexReserved06.Value = CType(0, Long)
        '
        'hexReserved05
        '
        Me.hexReserved05.Location = New System.Drawing.Point(228, 100)
        Me.hexReserved05.Name = "hexReserved05"
        Me.hexReserved05.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved05.TabIndex = 32
        Me.hexReserved05.Value = CType(0, Long)
        '
        'hexReserved04
        '
        Me.hexReserved04.Location = New System.Drawing.Point(193, 100)
        Me.hexReserved04.Name = "hexReserved04"
        Me.hexReserved04.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved04.TabIndex = 31
        Me.hexReserved04.Value = CType(0, Long)
        '
        'hexReserved03
        '
        Me.hexReserved03.Location = New System.Drawing.Point(158, 100)
        Me.hexReserved03.Name = "hexReserved03"
        Me.hexReserved03.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved03.TabIndex = 30
        Me.hexReserved03.Value = CType(0, Long)
        '
        'hexReserved02
        '
        Me.hexReserved02.Location = New System.Drawing.Point(124, 100)
        Me.hexReserved02.Name = "hexReserved02"
        Me.hexReserved02.Size = New System.Drawing.Size(28, 28)
        Me.hexReserved02.TabIndex = 29
        Me.hexReserved02.Value = CType(0, Long)
        '
        'hexReserved01
        '
        Me.hexReserved01.Location = New System.Drawing.Point(89, 100)
        Me.hexReserved01.Name = "hexReserved01"
        Me.hexReserved01.Size = New System.Drawing.Size(29, 28)
        Me.hexReserved01.TabIndex = 28
        Me.hexReserved01.Value = CType(0, Long)
        '
        'hexReserved00
        '
        Me.hexReserved00.Enabled = False
        Me.hexReserved00.Location = New System.Drawing.Point(89, 67)
        Me.hexReserved00.Name = "hexReserved00"
        Me.hexReserved00.Size = New System.Drawing.Size(86, 28)
        Me.hexReserved00.TabIndex = 27
        Me.hexReserved00.Value = CType(0, Long)
        '
        'hexMfrData0
        '
        Me.hexMfrData0.Location = New System.Drawing.Point(89, 141)
        Me.hexMfrData0.Name = "hexMfrData0"
        Me.hexMfrData0.Size = New System.Drawing.Size(29, 27)
        Me.hexMfrData0.TabIndex = 26
        Me.hexMfrData0.Value = CType(0, Long)
        '
        'hexFormatID
        '
        Me.hexFormatID.Enabled = False
        Me.hexFormatID.Location = New System.Drawing.Point(89, 36)
        Me.hexFormatID.Name = "hexFormatID"
        Me.hexFormatID.Size = New System.Drawing.Size(86, 37)
        Me.hexFormatID.TabIndex = 21
        Me.hexFormatID.Value = CType(0, Long)
        '
        'Label209
        '
        Me.Label209.Location = New System.Drawing.Point(316, 98)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(61, 27)
        Me.Label209.TabIndex = 20
        Me.Label209.Text = " (6 Hex)"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.Location = New System.Drawing.Point(8, 157)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(74, 26)
        Me.Label208.TabIndex = 19
        Me.Label208.Text = " (20 Hex)"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.Location = New System.Drawing.Point(182, 35)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(120, 26)
        Me.Label203.TabIndex = 14
        Me.Label203.Text = "(1 Hex)"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.Location = New System.Drawing.Point(10, 104)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(86, 26)
        Me.Label202.TabIndex = 7
        Me.Label202.Text = "Reserved0"
        '
        'Label200
        '
        Me.Label200.Location = New System.Drawing.Point(10, 143)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(86, 27)
        Me.Label200.TabIndex = 5
        Me.Label200.Text = "Mfr Data"
        '
        'Label196
        '
        Me.Label196.Location = New System.Drawing.Point(10, 37)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(86, 26)
        Me.Label196.TabIndex = 0
        Me.Label196.Text = "Format ID"
        '
        'tpgSFunc
        '
        Me.tpgSFunc.Controls.Add(Me.GroupBox6)
        Me.tpgSFunc.Controls.Add(Me.GroupBox5)
        Me.tpgSFunc.Controls.Add(Me.GroupBox3)
        Me.tpgSFunc.Controls.Add(Me.GroupBox2)
        Me.tpgSFunc.Location = New System.Drawing.Point(4, 25)
        Me.tpgSFunc.Name = "tpgSFunc"
        Me.tpgSFunc.Padding = New System.Windows.Forms.Padding(3)
        Me.tpgSFunc.Size = New System.Drawing.Size(192, 71)
        Me.tpgSFunc.TabIndex = 10
        Me.tpgSFunc.Text = "SFunc"
        Me.tpgSFunc.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.hexSuspendControl)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.Label31)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label10)
        Me.GroupBox6.Controls.Add(Me.Label9)
        Me.GroupBox6.Controls.Add(Me.hexEmergencyLEDAutoOffTime)
        Me.GroupBox6.Controls.Add(Me.Label8)
        Me.GroupBox6.Controls.Add(Me.Label248)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved01)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved00)
        Me.GroupBox6.Controls.Add(Me.hexLEDInverted)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved17)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved16)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved15)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved14)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved13)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved12)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved11)
        Me.GroupBox6.Controls.Add(Me.hexSFuncReserved10)
        Me.GroupBox6.Location = New System.Drawing.Point(496, 310)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(441, 336)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "LEDs, Suspend && Alert LED"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(248, 114)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 27)
        Me.Label33.TabIndex = 92
        Me.Label33.Text = " (1 Hex)"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexSuspendControl
        '
        Me.hexSuspendControl.Location = New System.Drawing.Point(143, 119)
        Me.hexSuspendControl.Name = "hexSuspendControl"
        Me.hexSuspendControl.Size = New System.Drawing.Size(29, 28)
        Me.hexSuspendControl.TabIndex = 91
        Me.hexSuspendControl.Value = CType(0, Long)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(16, 119)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 37)
        Me.Label32.TabIndex = 90
        Me.Label32.Text = "Suspend Control"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(138, 247)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 26)
        Me.Label31.TabIndex = 89
        Me.Label31.Text = " (6 Hex)"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(247, 177)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(120, 26)
        Me.Label13.TabIndex = 88
        Me.Label13.Text = " (1 Hex)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(248, 84)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 27)
        Me.Label12.TabIndex = 87
        Me.Label12.Text = " (2 Hex)"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(248, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 26)
        Me.Label11.TabIndex = 83
        Me.Label11.Text = " (1 Hex)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(16, 84)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 35)
        Me.Label10.TabIndex = 86
        Me.Label10.Text = "Reserved"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(120, 34)
        Me.Label9.TabIndex = 85
        Me.Label9.Text = "Reserved"
        '
        'hexEmergencyLEDAutoOffTime
        '
        Me.hexEmergencyLEDAutoOffTime.Location = New System.Drawing.Point(142, 181)
        Me.hexEmergencyLEDAutoOffTime.Name = "hexEmergencyLEDAutoOffTime"
        Me.hexEmergencyLEDAutoOffTime.Size = New System.Drawing.Size(28, 28)
        Me.hexEmergencyLEDAutoOffTime.TabIndex = 83
        Me.hexEmergencyLEDAutoOffTime.Value = CType(0, Long)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(14, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 37)
        Me.Label8.TabIndex = 84
        Me.Label8.Text = "Alert LED AutoOff Time"
        '
        'Label248
        '
        Me.Label248.Location = New System.Drawing.Point(16, 44)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(120, 34)
        Me.Label248.TabIndex = 79
        Me.Label248.Text = "LED Inverted Output"
        '
        'hexSFuncReserved01
        '
        Me.hexSFuncReserved01.Location = New System.Drawing.Point(184, 84)
        Me.hexSFuncReserved01.Name = "hexSFuncReserved01"
        Me.hexSFuncReserved01.Size = New System.Drawing.Size(28, 28)
        Me.hexSFuncReserved01.TabIndex = 73
        Me.hexSFuncReserved01.Value = CType(0, Long)
        '
        'hexSFuncReserved00
        '
        Me.hexSFuncReserved00.Location = New System.Drawing.Point(143, 84)
        Me.hexSFuncReserved00.Name = "hexSFuncReserved00"
        Me.hexSFuncReserved00.Size = New System.Drawing.Size(29, 28)
        Me.hexSFuncReserved00.TabIndex = 72
        Me.hexSFuncReserved00.Value = CType(0, Long)
        '
        'hexLEDInverted
        '
        Me.hexLEDInverted.Location = New System.Drawing.Point(142, 44)
        Me.hexLEDInverted.Name = "hexLEDInverted"
        Me.hexLEDInverted.Size = New System.Drawing.Size(28, 28)
        Me.hexLEDInverted.TabIndex = 71
        Me.hexLEDInverted.Value = CType(0, Long)
        '
        'hexSFuncReserved17
        '
        Me.hexSFuncReserved17.Location = New System.Drawing.Point(386, 216)
        Me.hexSFuncReserved17.Name = "hexSFuncReserved17"
        Me.hexSFuncReserved17.Size = New System.Drawing.Size(29, 27)
        Me.hexSFuncReserved17.TabIndex = 70
        Me.hexSFuncReserved17.Value = CType(0, Long)
        '
        'hexSFuncReserved16
        '
        Me.hexSFuncReserved16.Location = New System.Drawing.Point(353, 216)
        Me.hexSFuncReserved16.Name = "hexSFuncReserved16"
        Me.hexSFuncReserved16.Size = New System.Drawing.Size(29, 27)
        Me.hexSFuncReserved16.TabIndex = 69
        Me.hexSFuncReserved16.Value = CType(0, Long)
        '
        'hexSFuncReserved15
        '
        Me.hexSFuncReserved15.Location = New System.Drawing.Point(317, 216)
        Me.hexSFuncReserved15.Name = "hexSFuncReserved15"
        Me.hexSFuncReserved15.Size = New System.Drawing.Size(29, 27)
        Me.hexSFuncReserved15.TabIndex = 68
        Me.hexSFuncReserved15.Value = CType(0, Long)
        '
        'hexSFuncReserved14
        '
        Me.hexSFuncReserved14.Location = New System.Drawing.Point(282, 216)
        Me.hexSFuncReserved14.Name = "hexSFuncReserved14"
        Me.hexSFuncReserved14.Size = New System.Drawing.Size(29, 27)
        Me.hexSFuncReserved14.TabIndex = 67
        Me.hexSFuncReserved14.Value = CType(0, Long)
        '
        'hexSFuncReserved13
        '
        Me.hexSFuncReserved13.Location = New System.Drawing.Point(247, 216)
        Me.hexSFuncReserved13.Name = "hexSFuncReserved13"
        Me.hexSFuncReserved13.Size = New System.Drawing.Size(29, 27)
        Me.hexSFuncReserved13.TabIndex = 66
        Me.hexSFuncReserved13.Value = CType(0, Long)
        '
        'hexSFuncReserved12
        '
        Me.hexSFuncReserved12.Location = New System.Drawing.Point(212, 216)
        Me.hexSFuncReserved12.Name = "hexSFuncReserved12"
        Me.hexSFuncReserved12.Size = New System.Drawing.Size(29, 27)
        Me.hexSFuncReserved12.TabIndex = 65
        Me.hexSFuncReserved12.Value = CType(0, Long)
        '
        'hexSFuncReserved11
        '
        Me.hexSFuncReserved11.Location = New System.Drawing.Point(178, 216)
        Me.hexSFuncReserved11.Name = "hexSFuncReserved11"
        Me.hexSFuncReserved11.Size = New System.Drawing.Size(28, 27)
        Me.hexSFuncReserved11.TabIndex = 64
        Me.hexSFuncReserved11.Value = CType(0, Long)
        '
        'hexSFuncReserved10
        '
        Me.hexSFuncReserved10.Location = New System.Drawing.Point(142, 216)
        Me.hexSFuncReserved10.Name = "hexSFuncReserved10"
        Me.hexSFuncReserved10.Size = New System.Drawing.Size(28, 27)
        Me.hexSFuncReserved10.TabIndex = 63
        Me.hexSFuncReserved10.Value = CType(0, Long)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkPWMAutoKeyOn)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.hexPWMAutoOffTime)
        Me.GroupBox5.Controls.Add(Me.Label242)
        Me.GroupBox5.Controls.Add(Me.Label243)
        Me.GroupBox5.Controls.Add(Me.Label232)
        Me.GroupBox5.Controls.Add(Me.hexPWMPowerOnLevel)
        Me.GroupBox5.Controls.Add(Me.Label236)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable15)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable14)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable13)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable12)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable11)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable10)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable09)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable08)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable07)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable06)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable05)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable04)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable03)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable02)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable01)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelTable00)
        Me.GroupBox5.Controls.Add(Me.Label237)
        Me.GroupBox5.Controls.Add(Me.hexPWMLevelNum)
        Me.GroupBox5.Controls.Add(Me.Label238)
        Me.GroupBox5.Controls.Add(Me.Label239)
        Me.GroupBox5.Controls.Add(Me.hexPWMPeriod)
        Me.GroupBox5.Controls.Add(Me.Label240)
        Me.GroupBox5.Controls.Add(Me.Label241)
        Me.GroupBox5.Location = New System.Drawing.Point(496, 18)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(441, 285)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Backlight PWM "
        '
        'chkPWMAutoKeyOn
        '
        Me.chkPWMAutoKeyOn.AutoSize = True
        Me.chkPWMAutoKeyOn.Location = New System.Drawing.Point(143, 108)
        Me.chkPWMAutoKeyOn.Name = "chkPWMAutoKeyOn"
        Me.chkPWMAutoKeyOn.Size = New System.Drawing.Size(203, 21)
        Me.chkPWMAutoKeyOn.TabIndex = 87
        Me.chkPWMAutoKeyOn.Text = "AutoOn When Key Pressed"
        Me.chkPWMAutoKeyOn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chkPWMAutoKeyOn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(248, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 27)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = " (1 Hex)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexPWMAutoOffTime
        '
        Me.hexPWMAutoOffTime.Location = New System.Drawing.Point(143, 247)
        Me.hexPWMAutoOffTime.Name = "hexPWMAutoOffTime"
        Me.hexPWMAutoOffTime.Size = New System.Drawing.Size(86, 28)
        Me.hexPWMAutoOffTime.TabIndex = 85
        Me.hexPWMAutoOffTime.Value = CType(0, Long)
        '
        'Label242
        '
        Me.Label242.Location = New System.Drawing.Point(248, 247)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(120, 26)
        Me.Label242.TabIndex = 84
        Me.Label242.Text = " (1 Hex)"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.Location = New System.Drawing.Point(14, 247)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(120, 35)
        Me.Label243.TabIndex = 83
        Me.Label243.Text = "PWM AutoOff Time"
        '
        'Label232
        '
        Me.Label232.Location = New System.Drawing.Point(30, 208)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(73, 24)
        Me.Label232.TabIndex = 82
        Me.Label232.Text = " (16 Hex)"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'hexPWMPowerOnLevel
        '
        Me.hexPWMPowerOnLevel.Location = New System.Drawing.Point(142, 143)
        Me.hexPWMPowerOnLevel.Name = "hexPWMPowerOnLevel"
        Me.hexPWMPowerOnLevel.Size = New System.Drawing.Size(86, 28)
        Me.hexPWMPowerOnLevel.TabIndex = 81
        Me.hexPWMPowerOnLevel.Value = CType(0, Long)
        '
        'Label236
        '
        Me.Label236.Location = New System.Drawing.Point(16, 186)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(120, 34)
        Me.Label236.TabIndex = 79
        Me.Label236.Text = "PWM Level Table"
        '
        'hexPWMLevelTable15
        '
        Me.hexPWMLevelTable15.Location = New System.Drawing.Point(386, 208)
        Me.hexPWMLevelTable15.Name = "hexPWMLevelTable15"
        Me.hexPWMLevelTable15.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable15.TabIndex = 78
        Me.hexPWMLevelTable15.Value = CType(0, Long)
        '
        'hexPWMLevelTable14
        '
        Me.hexPWMLevelTable14.Location = New System.Drawing.Point(353, 208)
        Me.hexPWMLevelTable14.Name = "hexPWMLevelTable14"
        Me.hexPWMLevelTable14.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable14.TabIndex = 77
        Me.hexPWMLevelTable14.Value = CType(0, Long)
        '
        'hexPWMLevelTable13
        '
        Me.hexPWMLevelTable13.Location = New System.Drawing.Point(317, 208)
        Me.hexPWMLevelTable13.Name = "hexPWMLevelTable13"
        Me.hexPWMLevelTable13.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable13.TabIndex = 76
        Me.hexPWMLevelTable13.Value = CType(0, Long)
        '
        'hexPWMLevelTable12
        '
        Me.hexPWMLevelTable12.Location = New System.Drawing.Point(282, 208)
        Me.hexPWMLevelTable12.Name = "hexPWMLevelTable12"
        Me.hexPWMLevelTable12.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable12.TabIndex = 75
        Me.hexPWMLevelTable12.Value = CType(0, Long)
        '
        'hexPWMLevelTable11
        '
        Me.hexPWMLevelTable11.Location = New System.Drawing.Point(247, 208)
        Me.hexPWMLevelTable11.Name = "hexPWMLevelTable11"
        Me.hexPWMLevelTable11.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable11.TabIndex = 74
        Me.hexPWMLevelTable11.Value = CType(0, Long)
        '
        'hexPWMLevelTable10
        '
        Me.hexPWMLevelTable10.Location = New System.Drawing.Point(212, 208)
        Me.hexPWMLevelTable10.Name = "hexPWMLevelTable10"
        Me.hexPWMLevelTable10.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable10.TabIndex = 73
        Me.hexPWMLevelTable10.Value = CType(0, Long)
        '
        'hexPWMLevelTable09
        '
        Me.hexPWMLevelTable09.Location = New System.Drawing.Point(178, 208)
        Me.hexPWMLevelTable09.Name = "hexPWMLevelTable09"
        Me.hexPWMLevelTable09.Size = New System.Drawing.Size(28, 27)
        Me.hexPWMLevelTable09.TabIndex = 72
        Me.hexPWMLevelTable09.Value = CType(0, Long)
        '
        'hexPWMLevelTable08
        '
        Me.hexPWMLevelTable08.Location = New System.Drawing.Point(143, 208)
        Me.hexPWMLevelTable08.Name = "hexPWMLevelTable08"
        Me.hexPWMLevelTable08.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable08.TabIndex = 71
        Me.hexPWMLevelTable08.Value = CType(0, Long)
        '
        'hexPWMLevelTable07
        '
        Me.hexPWMLevelTable07.Location = New System.Drawing.Point(386, 178)
        Me.hexPWMLevelTable07.Name = "hexPWMLevelTable07"
        Me.hexPWMLevelTable07.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable07.TabIndex = 70
        Me.hexPWMLevelTable07.Value = CType(0, Long)
        '
        'hexPWMLevelTable06
        '
        Me.hexPWMLevelTable06.Location = New System.Drawing.Point(353, 178)
        Me.hexPWMLevelTable06.Name = "hexPWMLevelTable06"
        Me.hexPWMLevelTable06.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable06.TabIndex = 69
        Me.hexPWMLevelTable06.Value = CType(0, Long)
        '
        'hexPWMLevelTable05
        '
        Me.hexPWMLevelTable05.Location = New System.Drawing.Point(317, 178)
        Me.hexPWMLevelTable05.Name = "hexPWMLevelTable05"
        Me.hexPWMLevelTable05.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable05.TabIndex = 68
        Me.hexPWMLevelTable05.Value = CType(0, Long)
        '
        'hexPWMLevelTable04
        '
        Me.hexPWMLevelTable04.Location = New System.Drawing.Point(282, 178)
        Me.hexPWMLevelTable04.Name = "hexPWMLevelTable04"
        Me.hexPWMLevelTable04.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable04.TabIndex = 67
        Me.hexPWMLevelTable04.Value = CType(0, Long)
        '
        'hexPWMLevelTable03
        '
        Me.hexPWMLevelTable03.Location = New System.Drawing.Point(247, 178)
        Me.hexPWMLevelTable03.Name = "hexPWMLevelTable03"
        Me.hexPWMLevelTable03.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable03.TabIndex = 66
        Me.hexPWMLevelTable03.Value = CType(0, Long)
        '
        'hexPWMLevelTable02
        '
        Me.hexPWMLevelTable02.Location = New System.Drawing.Point(212, 178)
        Me.hexPWMLevelTable02.Name = "hexPWMLevelTable02"
        Me.hexPWMLevelTable02.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable02.TabIndex = 65
        Me.hexPWMLevelTable02.Value = CType(0, Long)
        '
        'hexPWMLevelTable01
        '
        Me.hexPWMLevelTable01.Location = New System.Drawing.Point(178, 178)
        Me.hexPWMLevelTable01.Name = "hexPWMLevelTable01"
        Me.hexPWMLevelTable01.Size = New System.Drawing.Size(28, 27)
        Me.hexPWMLevelTable01.TabIndex = 64
        Me.hexPWMLevelTable01.Value = CType(0, Long)
        '
        'hexPWMLevelTable00
        '
        Me.hexPWMLevelTable00.Location = New System.Drawing.Point(143, 178)
        Me.hexPWMLevelTable00.Name = "hexPWMLevelTable00"
        Me.hexPWMLevelTable00.Size = New System.Drawing.Size(29, 27)
        Me.hexPWMLevelTable00.TabIndex = 63
        Me.hexPWMLevelTable00.Value = CType(0, Long)
        '
        'Label237
        '
        Me.Label237.Location = New System.Drawing.Point(14, 143)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(120, 35)
        Me.Label237.TabIndex = 35
        Me.Label237.Text = "PWM Power On Level"
        '
        'hexPWMLevelNum
        '
        Me.hexPWMLevelNum.Location = New System.Drawing.Point(143, 68)
        Me.hexPWMLevelNum.Name = "hexPWMLevelNum"
        Me.hexPWMLevelNum.Size = New System.Drawing.Size(86, 28)
        Me.hexPWMLevelNum.TabIndex = 34
        Me.hexPWMLevelNum.Value = CType(0, Long)
        '
        'Label238
        '
        Me.Label238.Location = New System.Drawing.Point(248, 68)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(120, 27)
        Me.Label238.TabIndex = 33
        Me.Label238.Text = " (1 Hex)"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.Location = New System.Drawing.Point(16, 68)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(129, 37)
        Me.Label239.TabIndex = 32
        Me.Label239.Text = "PWM Level Number"
        '
        'hexPWMPeriod
        '
        Me.hexPWMPeriod.Location = New System.Drawing.Point(143, 33)
        Me.hexPWMPeriod.Name = "hexPWMPeriod"
        Me.hexPWMPeriod.Size = New System.Drawing.Size(86, 28)
        Me.hexPWMPeriod.TabIndex = 31
        Me.hexPWMPeriod.Value = CType(0, Long)
        '
        'Label240
        '
        Me.Label240.Location = New System.Drawing.Point(248, 33)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(120, 27)
    End Sub

End Class
