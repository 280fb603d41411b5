' The forms share Common.FormatABG, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class MainWindowTests

    <Fact>
    Public Sub StartShowsTheMainWindowWithItsTabsAndANewConfiguration()
        Using Form As FrmFormatAB = ShowMainWindow()
            Assert.Equal(12, Form.tabFAB.TabPages.Count)
            Assert.NotNull(Form.Icon)
            Assert.NotNull(Form.PictureBox1.Image)
            Assert.Equal(New String() {"&File", "&Help"}, Form.Menu.MenuItems.Cast(Of MenuItem).Select(Function(m) m.Text).ToArray())
            Assert.Equal(CFormatAB.conFormatID, Common.FormatABG.Header.FormatID)
            Assert.Equal(&HAB, Form.hexFormatID.Value)
        End Using
    End Sub

    <Fact>
    Public Sub NewShowsAFreshConfiguration()
        Using Form As FrmFormatAB = ShowMainWindow()
            Form.OpenFile(TempFile(SampleImage()))
            Form.mnuNew.PerformClick()
            Dim Fresh As New CFormatAB()
            Fresh.Header.FormatID = CFormatAB.conFormatID
            Assert.Equal(0, Fresh.CompareTo(Common.FormatABG))
            Assert.Equal(&HAB, Form.hexFormatID.Value)
            Assert.Equal(0, Form.hexMfrData7.Value)
            Assert.Equal("No Key", Form.UcfabMatrix0Key1.cboKey.Text)
            Assert.Equal("Pg7 - 000", Form.UcfabMacroKey118.lblUSBCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub OpenShowsEveryFieldOnItsTab()
        Dim Image() As Byte = SampleImage()
        Using Form As FrmFormatAB = ShowMainWindow()
            Assert.True(Form.OpenFile(TempFile(Image)))
            Assert.Equal(Image(4), Form.hexReserved03.Value)
            Assert.Equal(Image(27), Form.hexMfrData19.Value)
            Assert.Equal(Image(30), Form.hexReserved12.Value)
            Assert.Equal(Image(37), Form.hexDebounceUpTime.Value)
            Assert.Equal(Image(39), Form.hexReserved21.Value)
            Assert.Equal(-1, Form.cboLFnMode.SelectedIndex)
            Assert.Equal("Toggle", Form.cboRFnMode.Text)
            Assert.Equal(Image(50), Form.hexSCOStateTable03.Value)
            Assert.Equal(Image(82), Form.hexPWMLevelTable15.Value)
            Assert.True(Form.chkPWMAutoKeyOn.Checked)
            Assert.Equal((&H48L << 16) Or (CLng(Image(84)) << 8) Or Image(85), Form.hexPWMAutoOffTime.Value)
            Assert.Equal(Image(87), Form.hexSFuncReserved00.Value)
            Assert.Equal(Image(89), Form.hexEmergencyLEDAutoOffTime.Value)
            Assert.Equal(Image(95), Form.hexSFuncReserved15.Value)
            ' UcfabMatrix2Key1 is position 0 of Matrix2.
            Assert.Equal(Common.FormatABG.SKKeyName(Image(MatrixOffset + 320)), Form.UcfabMatrix2Key1.cboKey.Text)
            ' Rows 124, 125 and 126 of the key table.
            Assert.Equal("Macro", Form.UcfabMacroKey118.lblMacro.Text)
            Assert.Equal("E", Form.UcfabMacroKey118.lblKey4.Text)
            Assert.Equal("LFn", Form.UcfabMacroKey119.lblFunc0.Text)
            Assert.Equal("Pg1 - 72A", Form.UcfabMacroKey120.lblUSBCode.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AFileThatCannotBeReadLeavesTheConfigurationAndSaysWhy()
        Using Form As FrmFormatAB = ShowMainWindow()
            Dim Before As CFormatAB = Common.FormatABG
            Dim Said As String = Nothing
            AnswerNextDialog(Sub(Box)
                                 Said = MessageText(Box)
                                 Box.Close()
                             End Sub)
            Assert.False(Form.OpenFile(TempFile(SampleImage().Take(100).ToArray())))
            Assert.Contains("Cannot read", Said)
            Assert.Same(Before, Common.FormatABG)
            Assert.Equal(0, Form.hexMfrData0.Value)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesWhatTheTabsShowToTheOpenedFile()
        Dim Image() As Byte = SampleImage()
        Dim Path As String = TempFile(Image)
        Using Form As FrmFormatAB = ShowMainWindow()
            Form.OpenFile(Path)
            Form.hexMfrData5.txtInput.Text = "5A"
            ' Ctrl+C in a hex box is left to the box: no menu item takes it.
            Dim ProcessCmdKey As Reflection.MethodInfo = GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim Taken As Boolean = ProcessCmdKey.Invoke(Form.hexMfrData5.txtInput, New Object() {New Message(), Keys.Control Or Keys.C})
            Assert.False(Taken)
            Form.chkPWMAutoKeyOn.Checked = False
            Form.cboRFnMode.SelectedIndex = 0
            ' Choosing a key: the list fills when it gets the focus. UcfabMatrix1Key1 is position 0.
            Form.tabFAB.SelectedTab = Form.tpgMatrix1
            Form.UcfabMatrix1Key1.cboKey.Focus()
            Form.UcfabMatrix1Key1.cboKey.SelectedIndex = 4
            Form.mnuSave.PerformClick()
        End Using
        Image(8 + 5) = &H5A
        Image(41) = CFormatAB.FnKeyMode.Level
        Image(83) = &H48
        Image(MatrixOffset + 160) = 4
        Assert.Equal(Image, IO.File.ReadAllBytes(Path))
    End Sub

    <Fact>
    Public Sub AFileOpenedAndSavedWithNoEditComesBackByteForByte()
        ' RFnMode 129 loads as 3, which neither list item names, and must save as 129 again.
        Dim Image() As Byte = SampleImage()
        Image(41) = CFormatAB.conSKFuncNum
        Dim SavedAs As String = IO.Path.GetTempFileName()
        Using Form As FrmFormatAB = ShowMainWindow()
            Form.OpenFile(TempFile(Image))
            Assert.True(Form.SaveFile(SavedAs))
        End Using
        Assert.Equal(Image, IO.File.ReadAllBytes(SavedAs))
    End Sub

    <Fact>
    Public Sub ImportTakesTheFourMatricesAndNothingElse()
        Dim Image() As Byte = SampleImage()
        Using Form As FrmFormatAB = ShowMainWindow()
            Form.hexMfrData0.txtInput.Text = "77"
            Assert.True(Form.ImportMatrices(TempFile(Image)))
            Dim Expected As New CFormatAB()
            Expected.Header.FormatID = CFormatAB.conFormatID
            Expected.Matrix0 = Image.Skip(MatrixOffset).Take(160).ToArray()
            Expected.Matrix1 = Image.Skip(MatrixOffset + 160).Take(160).ToArray()
            Expected.Matrix2 = Image.Skip(MatrixOffset + 320).Take(160).ToArray()
            Expected.Matrix3 = Image.Skip(MatrixOffset + 480).Take(160).ToArray()
            Assert.Equal(0, Expected.CompareTo(Common.FormatABG))
            Assert.Equal(&H77, Form.hexMfrData0.Value)
            Assert.Equal(Expected.SKKeyName(Image(MatrixOffset + 480)), Form.UcfabMatrix3Key1.cboKey.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndAboutNamesTheProgramAndItsVersion()
        Dim Said As String = Nothing
        Using Form As FrmFormatAB = ShowMainWindow()
            AnswerNextDialog(Sub(Box)
                                 Said = MessageText(Box)
                                 Box.Close()
                             End Sub)
            Form.mnuAbout.PerformClick()
            Form.mnuExit.PerformClick()
            Assert.True(Form.IsDisposed)
        End Using
        Assert.Equal("FlexKeyMatrixEditor " + GetType(FrmFormatAB).Assembly.GetName().Version.ToString(), Said)
    End Sub

    <Fact>
    Public Sub MatrixButtonsClearAndCopyAndTheTabsShowTheResult()
        Dim Image() As Byte = SampleImage()
        Dim Path As String = TempFile(Image)
        Using Form As FrmFormatAB = ShowMainWindow()
            Dim Buttons As New Dictionary(Of Button, Action(Of CFormatAB)) From {
                {Form.btnClearMatrix0, Sub(c) c.ClearMatrix0()}, {Form.btnClearMatrix1, Sub(c) c.ClearMatrix1()},
                {Form.btnClearMatrix2, Sub(c) c.ClearMatrix2()}, {Form.btnClearMatrix3, Sub(c) c.ClearMatrix3()},
                {Form.btnCopyToMatrix1, Sub(c) c.CopyMatrix0To1()}, {Form.btnCopyToMatrix2, Sub(c) c.CopyMatrix0To2()},
                {Form.btnCopyToMatrix3, Sub(c) c.CopyMatrix0To3()}, {Form.btnCopyMatrix2To3, Sub(c) c.CopyMatrix2To3()}}
            For Each Pair As KeyValuePair(Of Button, Action(Of CFormatAB)) In Buttons
                Form.OpenFile(Path)
                ' A button clicks only while its tab is shown.
                Form.tabFAB.SelectedTab = Pair.Key.Parent
                Pair.Key.PerformClick()
                Dim Expected As CFormatAB = ConfigOf(Image)
                Pair.Value.Invoke(Expected)
                Assert.Equal(0, Expected.CompareTo(Common.FormatABG))
            Next
            ' After Copy Matrix2 to Matrix3, position 0 of Matrix3 shows Matrix2's key.
            Assert.Equal(Common.FormatABG.SKKeyName(Image(MatrixOffset + 320)), Form.UcfabMatrix3Key1.cboKey.Text)
        End Using
    End Sub

End Class
