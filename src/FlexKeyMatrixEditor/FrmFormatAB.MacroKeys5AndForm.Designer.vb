Partial Class FrmFormatAB
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMacroKeys5AndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFormatAB))
        Me.UcfabMacroKey109.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey109.TabIndex = 177
        Me.UcfabMacroKey109.Tag = "162"
        Me.UcfabMacroKey110.Location = New System.Drawing.Point(13, 144)
        Me.UcfabMacroKey110.Name = "UcfabMacroKey110"
        Me.UcfabMacroKey110.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey110.TabIndex = 176
        Me.UcfabMacroKey110.Tag = "163"
        Me.UcfabMacroKey111.Location = New System.Drawing.Point(13, 117)
        Me.UcfabMacroKey111.Name = "UcfabMacroKey111"
        Me.UcfabMacroKey111.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey111.TabIndex = 175
        Me.UcfabMacroKey111.Tag = "164"
        Me.UcfabMacroKey112.Location = New System.Drawing.Point(13, 89)
        Me.UcfabMacroKey112.Name = "UcfabMacroKey112"
        Me.UcfabMacroKey112.Size = New System.Drawing.Size(1077, 29)
        Me.UcfabMacroKey112.TabIndex = 174
        Me.UcfabMacroKey112.Tag = "165"
        Me.UcfabMacroKey113.Location = New System.Drawing.Point(13, 61)
        Me.UcfabMacroKey113.Name = "UcfabMacroKey113"
        Me.UcfabMacroKey113.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey113.TabIndex = 173
        Me.UcfabMacroKey113.Tag = "166"
        Me.UcfabMacroKey114.Location = New System.Drawing.Point(13, 33)
        Me.UcfabMacroKey114.Name = "UcfabMacroKey114"
        Me.UcfabMacroKey114.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey114.TabIndex = 172
        Me.UcfabMacroKey114.Tag = "167"
        Me.tpgMacroKeys5.Controls.Add(Me.Label23)
        Me.tpgMacroKeys5.Controls.Add(Me.Label24)
        Me.tpgMacroKeys5.Controls.Add(Me.Label25)
        Me.tpgMacroKeys5.Controls.Add(Me.Label26)
        Me.tpgMacroKeys5.Controls.Add(Me.Label27)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey118)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey119)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey120)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey121)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey122)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey123)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey124)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey125)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey126)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey127)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey128)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey129)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey130)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey131)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey132)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey133)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey134)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey135)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey136)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey137)
        Me.tpgMacroKeys5.Controls.Add(Me.UcfabMacroKey138)
        Me.tpgMacroKeys5.Location = New System.Drawing.Point(4, 172)
        Me.tpgMacroKeys5.Name = "tpgMacroKeys5"
        Me.tpgMacroKeys5.Size = New System.Drawing.Size(192, 0)
        Me.tpgMacroKeys5.TabIndex = 15
        Me.tpgMacroKeys5.Text = "MacroFuncKey 5"
        Me.tpgMacroKeys5.UseVisualStyleBackColor = True
        Me.Label23.Location = New System.Drawing.Point(815, 7)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 26)
        Me.Label23.TabIndex = 229
        Me.Label23.Text = "4"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label24.Location = New System.Drawing.Point(677, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(67, 26)
        Me.Label24.TabIndex = 228
        Me.Label24.Text = "3"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label25.Location = New System.Drawing.Point(550, 7)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 26)
        Me.Label25.TabIndex = 227
        Me.Label25.Text = "2"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(415, 7)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(67, 26)
        Me.Label26.TabIndex = 226
        Me.Label26.Text = "1"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(277, 7)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(67, 26)
        Me.Label27.TabIndex = 225
        Me.Label27.Text = "0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.UcfabMacroKey118.Location = New System.Drawing.Point(13, 587)
        Me.UcfabMacroKey118.Name = "UcfabMacroKey118"
        Me.UcfabMacroKey118.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey118.TabIndex = 221
        Me.UcfabMacroKey118.Tag = "124"
        Me.UcfabMacroKey119.Location = New System.Drawing.Point(13, 560)
        Me.UcfabMacroKey119.Name = "UcfabMacroKey119"
        Me.UcfabMacroKey119.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey119.TabIndex = 220
        Me.UcfabMacroKey119.Tag = "125"
        Me.UcfabMacroKey120.Location = New System.Drawing.Point(13, 532)
        Me.UcfabMacroKey120.Name = "UcfabMacroKey120"
        Me.UcfabMacroKey120.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey120.TabIndex = 219
        Me.UcfabMacroKey120.Tag = "126"
        Me.UcfabMacroKey121.Location = New System.Drawing.Point(13, 504)
        Me.UcfabMacroKey121.Name = "UcfabMacroKey121"
        Me.UcfabMacroKey121.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey121.TabIndex = 218
        Me.UcfabMacroKey121.Tag = "127"
        Me.UcfabMacroKey122.Location = New System.Drawing.Point(13, 477)
        Me.UcfabMacroKey122.Name = "UcfabMacroKey122"
        Me.UcfabMacroKey122.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey122.TabIndex = 217
        Me.UcfabMacroKey122.Tag = "128"
        Me.UcfabMacroKey123.Location = New System.Drawing.Point(13, 449)
        Me.UcfabMacroKey123.Name = "UcfabMacroKey123"
        Me.UcfabMacroKey123.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey123.TabIndex = 216
        Me.UcfabMacroKey123.Tag = "129"
        Me.UcfabMacroKey124.Location = New System.Drawing.Point(13, 421)
        Me.UcfabMacroKey124.Name = "UcfabMacroKey124"
        Me.UcfabMacroKey124.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey124.TabIndex = 215
        Me.UcfabMacroKey124.Tag = "130"
        Me.UcfabMacroKey125.Location = New System.Drawing.Point(13, 393)
        Me.UcfabMacroKey125.Name = "UcfabMacroKey125"
        Me.UcfabMacroKey125.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey125.TabIndex = 214
        Me.UcfabMacroKey125.Tag = "131"
        Me.UcfabMacroKey126.Location = New System.Drawing.Point(13, 366)
        Me.UcfabMacroKey126.Name = "UcfabMacroKey126"
        Me.UcfabMacroKey126.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey126.TabIndex = 213
        Me.UcfabMacroKey126.Tag = "132"
        Me.UcfabMacroKey127.Location = New System.Drawing.Point(13, 338)
        Me.UcfabMacroKey127.Name = "UcfabMacroKey127"
        Me.UcfabMacroKey127.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey127.TabIndex = 212
        Me.UcfabMacroKey127.Tag = "133"
        Me.UcfabMacroKey128.Location = New System.Drawing.Point(13, 310)
        Me.UcfabMacroKey128.Name = "UcfabMacroKey128"
        Me.UcfabMacroKey128.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey128.TabIndex = 211
        Me.UcfabMacroKey128.Tag = "134"
        Me.UcfabMacroKey129.Location = New System.Drawing.Point(13, 283)
        Me.UcfabMacroKey129.Name = "UcfabMacroKey129"
        Me.UcfabMacroKey129.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey129.TabIndex = 210
        Me.UcfabMacroKey129.Tag = "135"
        Me.UcfabMacroKey130.Location = New System.Drawing.Point(13, 255)
        Me.UcfabMacroKey130.Name = "UcfabMacroKey130"
        Me.UcfabMacroKey130.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey130.TabIndex = 209
        Me.UcfabMacroKey130.Tag = "136"
        Me.UcfabMacroKey131.Location = New System.Drawing.Point(13, 227)
        Me.UcfabMacroKey131.Name = "UcfabMacroKey131"
        Me.UcfabMacroKey131.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey131.TabIndex = 208
        Me.UcfabMacroKey131.Tag = "137"
        Me.UcfabMacroKey132.Location = New System.Drawing.Point(13, 200)
        Me.UcfabMacroKey132.Name = "UcfabMacroKey132"
        Me.UcfabMacroKey132.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey132.TabIndex = 207
        Me.UcfabMacroKey132.Tag = "138"
        Me.UcfabMacroKey133.Location = New System.Drawing.Point(13, 172)
        Me.UcfabMacroKey133.Name = "UcfabMacroKey133"
        Me.UcfabMacroKey133.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey133.TabIndex = 206
        Me.UcfabMacroKey133.Tag = "138"
        Me.UcfabMacroKey134.Location = New System.Drawing.Point(13, 144)
        Me.UcfabMacroKey134.Name = "UcfabMacroKey134"
        Me.UcfabMacroKey134.Size = New System.Drawing.Size(1067, 28)
        Me.UcfabMacroKey134.TabIndex = 205
        Me.UcfabMacroKey134.Tag = "139"
        Me.UcfabMacroKey135.Location = New System.Drawing.Point(13, 117)
        Me.UcfabMacroKey135.Name = "UcfabMacroKey135"
        Me.UcfabMacroKey135.Size = New System.Drawing.Size(1077, 27)
        Me.UcfabMacroKey135.TabIndex = 204
        Me.UcfabMacroKey135.Tag = "140"
        Me.UcfabMacroKey136.Location = New System.Drawing.Point(13, 89)
        Me.UcfabMacroKey136.Name = "UcfabMacroKey136"
        Me.UcfabMacroKey136.Size = New System.Drawing.Size(1077, 29)
        Me.UcfabMacroKey136.TabIndex = 203
        Me.UcfabMacroKey136.Tag = "141"
        Me.UcfabMacroKey137.Location = New System.Drawing.Point(13, 61)
        Me.UcfabMacroKey137.Name = "UcfabMacroKey137"
        Me.UcfabMacroKey137.Size = New System.Drawing.Size(1067, 27)
        Me.UcfabMacroKey137.TabIndex = 202
        Me.UcfabMacroKey137.Tag = "142"
        Me.UcfabMacroKey138.Location = New System.Drawing.Point(13, 33)
        Me.UcfabMacroKey138.Name = "UcfabMacroKey138"
        Me.UcfabMacroKey138.Size = New System.Drawing.Size(1077, 28)
        Me.UcfabMacroKey138.TabIndex = 201
        Me.UcfabMacroKey138.Tag = "143"
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuHelp})
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuNew, Me.mnuOpen, Me.mnuSave, Me.mnuSaveAs, Me.MenuItem3, Me.mnuImportMatrixFrom, Me.mnuExitSeparator, Me.mnuExit})
        Me.mnuFile.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuFile.Text = "&File"
        Me.mnuNew.Index = 0
        Me.mnuNew.Shortcut = System.Windows.Forms.Shortcut.CtrlN
        Me.mnuNew.Text = "&New"
        Me.mnuOpen.Index = 1
        Me.mnuOpen.MergeOrder = 1
        Me.mnuOpen.MergeType = System.Windows.Forms.MenuMerge.Remove
        Me.mnuOpen.Shortcut = System.Windows.Forms.Shortcut.CtrlO
        Me.mnuOpen.Text = "&Open..."
        Me.mnuSave.Index = 2
        Me.mnuSave.MergeOrder = 2
        Me.mnuSave.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.mnuSave.Shortcut = System.Windows.Forms.Shortcut.CtrlS
        Me.mnuSave.Text = "&Save"
        Me.mnuSaveAs.Index = 3
        Me.mnuSaveAs.MergeOrder = 3
        Me.mnuSaveAs.MergeType = System.Windows.Forms.MenuMerge.Replace
        Me.mnuSaveAs.Text = "Save &As..."
        Me.MenuItem3.Index = 4
        Me.MenuItem3.Text = "-"
        Me.mnuImportMatrixFrom.Index = 5
        Me.mnuImportMatrixFrom.Text = "&Import Matrix0 to Matrix3 From..."
        Me.mnuExitSeparator.Index = 6
        Me.mnuExitSeparator.MergeOrder = 4
        Me.mnuExitSeparator.Shortcut = System.Windows.Forms.Shortcut.None
        Me.mnuExitSeparator.Text = "-"
        Me.mnuExit.Index = 7
        Me.mnuExit.MergeOrder = 99
        Me.mnuExit.Text = "E&xit"
        Me.mnuHelp.Index = 1
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuAbout})
        Me.mnuHelp.MergeOrder = 9
        Me.mnuHelp.MergeType = System.Windows.Forms.MenuMerge.MergeItems
        Me.mnuHelp.Text = "&Help"
        Me.mnuAbout.Index = 0
        Me.mnuAbout.Text = "&About..."
        Me.Label204.Location = New System.Drawing.Point(224, 65)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(100, 23)
        Me.Label204.TabIndex = 23
        Me.Label204.Text = " (1 Hex)"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label205.Location = New System.Drawing.Point(8, 65)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(100, 32)
        Me.Label205.TabIndex = 22
        Me.Label205.Text = "Debounce Up Time (times)"
        Me.Label206.Location = New System.Drawing.Point(224, 99)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(56, 23)
        Me.Label206.TabIndex = 16
        Me.Label206.Text = " (2 Hex)"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label207.Location = New System.Drawing.Point(224, 32)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(100, 23)
        Me.Label207.TabIndex = 14
        Me.Label207.Text = " (1 Hex)"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label210.Location = New System.Drawing.Point(8, 102)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(72, 23)
        Me.Label210.TabIndex = 3
        Me.Label210.Text = "Reserved:"
        Me.Label211.Location = New System.Drawing.Point(8, 30)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(100, 32)
        Me.Label211.TabIndex = 0
        Me.Label211.Text = "Debounce Down Time (times)"
        Me.UcHexTextBox31.Location = New System.Drawing.Point(136, 65)
        Me.UcHexTextBox31.Name = "UcHexTextBox31"
        Me.UcHexTextBox31.Size = New System.Drawing.Size(72, 24)
        Me.UcHexTextBox31.TabIndex = 24
        Me.UcHexTextBox31.Value = CType(0, Long)
        Me.UcHexTextBox32.Location = New System.Drawing.Point(166, 100)
        Me.UcHexTextBox32.Name = "UcHexTextBox32"
        Me.UcHexTextBox32.Size = New System.Drawing.Size(24, 24)
        Me.UcHexTextBox32.TabIndex = 20
        Me.UcHexTextBox32.Value = CType(0, Long)
        Me.UcHexTextBox33.Location = New System.Drawing.Point(136, 100)
        Me.UcHexTextBox33.Name = "UcHexTextBox33"
        Me.UcHexTextBox33.Size = New System.Drawing.Size(24, 24)
        Me.UcHexTextBox33.TabIndex = 19
        Me.UcHexTextBox33.Value = CType(0, Long)
        Me.UcHexTextBox34.Location = New System.Drawing.Point(136, 32)
        Me.UcHexTextBox34.Name = "UcHexTextBox34"
        Me.UcHexTextBox34.Size = New System.Drawing.Size(72, 24)
        Me.UcHexTextBox34.TabIndex = 17
        Me.UcHexTextBox34.Value = CType(0, Long)
        Me.AutoScaleBaseSize = New System.Drawing.Size(6, 15)
        Me.ClientSize = New System.Drawing.Size(1015, 622)
        Me.Controls.Add(Me.tabFAB)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "FrmFormatAB"
        Me.Text = "FrmFormatAB"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tabFAB.ResumeLayout(False)
        Me.tpgHeader.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tpgSFunc.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.tpgMatrix0.ResumeLayout(False)
        Me.tpgMatrix1.ResumeLayout(False)
        Me.tpgMatrix2.ResumeLayout(False)
        Me.tpgMatrix3.ResumeLayout(False)
        Me.tpgMacroKeys0.ResumeLayout(False)
        Me.tpgMacroKeys1.ResumeLayout(False)
        Me.tpgMacroKeys2.ResumeLayout(False)
        Me.tpgMacroKeys3.ResumeLayout(False)
        Me.tpgMacroKeys4.ResumeLayout(False)
        Me.tpgMacroKeys5.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
