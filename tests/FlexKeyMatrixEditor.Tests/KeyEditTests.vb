Public Class KeyEditTests

    <Fact>
    Public Sub EditWritesTheEntryOnOkAndTheRowShowsIt_CancelChangesNothing()
        Using Form As FrmFormatAB = ShowMainWindow()
            Form.OpenFile(TempFile(SampleImage()))
            ' UcfabMacroKey119 is row 125, a function key.
            Dim Row As UCFABMacroKey = Form.UcfabMacroKey119
            Form.tabFAB.SelectedTab = Form.tpgMacroKeys5
            AnswerNextDialog(Sub(Dialog)
                                 Dim Edit As FrmEditMacroFunc = Dialog
                                 Edit.rbMacroKey.Checked = True
                                 Edit.cboKey0.SelectedIndex = 29
                                 Edit.cboKey4.SelectedIndex = 30
                                 Edit.btnOK.PerformClick()
                             End Sub)
            Row.btnEdit.PerformClick()
            Dim Entry As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable(125)
            Assert.Equal(New Byte() {&H85, 29, 0, 0, 0, 30}, New Byte() {Entry.Flag, Entry.USBCode1, Entry.USBCode0, Entry.PS2Set1Code, Entry.PS2Set2Code, Entry.PS2Set3Code})
            Assert.Equal("Macro", Row.lblMacro.Text)
            Assert.Equal("Z", Row.lblKey0.Text)

            Dim Before() As Byte = ImageOf(Common.FormatABG)
            AnswerNextDialog(Sub(Dialog)
                                 Dim Edit As FrmEditMacroFunc = Dialog
                                 Edit.rbFunctionKey.Checked = True
                                 Edit.btnCancel.PerformClick()
                             End Sub)
            Row.btnEdit.PerformClick()
            Assert.Equal(Before, ImageOf(Common.FormatABG))

            ' A normal key with the Set3 E0 prefix stays a normal key, and reopens as one.
            AnswerNextDialog(Sub(Dialog)
                                 Dim Edit As FrmEditMacroFunc = Dialog
                                 Edit.rbNormalKey.Checked = True
                                 Edit.chkPS2Set3E0.Checked = True
                                 Edit.hexPS2Set3.Value = &H12
                                 Edit.btnOK.PerformClick()
                             End Sub)
            Row.btnEdit.PerformClick()
            Assert.Equal("E0 12", Row.lblPS2Set3Code.Text)
            Dim Reopened As Boolean
            AnswerNextDialog(Sub(Dialog)
                                 Dim Edit As FrmEditMacroFunc = Dialog
                                 Reopened = Edit.rbNormalKey.Checked AndAlso Edit.chkPS2Set3E0.Checked
                                 Edit.btnCancel.PerformClick()
                             End Sub)
            Row.btnEdit.PerformClick()
            Assert.True(Reopened)
        End Using
    End Sub

    <Fact>
    Public Sub ExtMacroWritesTheMacroAndItsContinuationsOnOk_CancelChangesNothing()
        Using Form As FrmFormatAB = ShowMainWindow()
            ' UcfabMacroKey124 to 127 are rows 130 to 133, all normal keys.
            Form.tabFAB.SelectedTab = Form.tpgMacroKeys5
            AnswerNextDialog(Sub(Dialog)
                                 Dim Edit As FrmEditMacroExt = Dialog
                                 Edit.rbAtPress.Checked = True
                                 Edit.cboContNum.SelectedIndex = 1
                                 Edit.cboKey0.SelectedIndex = 4
                                 Edit.cboCont1Key0.SelectedIndex = 5
                                 Edit.cboCont2Key5.SelectedIndex = 6
                                 Edit.btnOK.PerformClick()
                             End Sub)
            Form.UcfabMacroKey124.btnExtMacro.PerformClick()
            Dim Table() As CFormatAB.CScanCodeEntry = Common.FormatABG.ScanCodeTable
            Assert.Equal(&H80 Or &H10 Or 12, Table(130).Flag)
            Assert.Equal(4, Table(130).USBCode1)
            Assert.Equal(5, Table(131).Flag)
            Assert.Equal(6, Table(132).PS2Set3Code)
            Assert.Equal("ExtMacro(@Press)", Form.UcfabMacroKey124.lblMacro.Text)
            Assert.Equal("Cont   B", Form.UcfabMacroKey125.lblMacro.Text)
            Assert.Equal("C", Form.UcfabMacroKey126.lblKey4.Text)
            Assert.Equal(UCFABMacroKey.eKeyType.ExtMacroCont, Form.UcfabMacroKey126.KeyType)
            Assert.NotEqual(UCFABMacroKey.eKeyType.ExtMacroCont, Form.UcfabMacroKey127.KeyType)

            ' Edit on an extended macro opens this editor too, with the macro's timing and length.
            Dim Before() As Byte = ImageOf(Common.FormatABG)
            Dim Shown As Boolean
            AnswerNextDialog(Sub(Dialog)
                                 Dim Edit As FrmEditMacroExt = Dialog
                                 Shown = Edit.rbAtPress.Checked AndAlso Edit.cboContNum.SelectedIndex = 1
                                 Edit.cboContNum.SelectedIndex = 3
                                 Edit.btnCancel.PerformClick()
                             End Sub)
            Form.UcfabMacroKey124.btnEdit.PerformClick()
            Assert.True(Shown)
            Assert.Equal(Before, ImageOf(Common.FormatABG))
        End Using
    End Sub

    <Fact>
    Public Sub KeyControlsDoNothingWhileNoConfigurationIsLoaded()
        Dim Saved As CFormatAB = Common.FormatABG
        Common.FormatABG = Nothing
        Try
            Using Holder As New Form()
                Dim Row As New UCFABMacroKey With {.Tag = "130"}
                Dim Key As New UCFABMatrix0Key With {.Tag = "0", .Top = 40}
                Holder.Controls.AddRange(New Control() {Row, Key})
                Holder.Show()
                Row.btnEdit.PerformClick()
                Row.btnExtMacro.PerformClick()
                Key.cboKey.Focus()
                Assert.Equal(0, Key.cboKey.Items.Count)
            End Using
        Finally
            Common.FormatABG = Saved
        End Try
    End Sub

    <Fact>
    Public Sub HexEntryTakesHexDigitsOnly()
        Using Box As New UCHexTextBox()
            Box.txtInput.Text = "1F"
            Assert.Equal(&H1F, Box.Value)
            Box.txtInput.Text = "1G"
            Assert.Equal("1F", Box.txtInput.Text)
            Assert.Equal(&H1F, Box.Value)
            Box.txtInput.Text = ""
            Assert.Equal(0, Box.Value)
        End Using
    End Sub

End Class
