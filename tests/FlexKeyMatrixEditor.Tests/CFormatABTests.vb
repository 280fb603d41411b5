Public Class CFormatABTests

    <Fact>
    Public Sub LoadAndSaveKeepTheLayout()
        Dim Image() As Byte = SampleImage()
        Dim Config As CFormatAB = ConfigOf(Image)
        Assert.Equal(Image(8 + 19), Config.Header.MfrData(19))
        Assert.Equal(Image(MatrixOffset + 480 + 159), Config.Matrix3(159))
        Assert.Equal(&H85, Config.ScanCodeTable(124).Flag)
        Assert.Equal(Image(2559), Config.Unused(3))
        Assert.Equal(Image, ImageOf(Config))
    End Sub

    <Fact>
    Public Sub RFnModeIsConvertedBetweenTheFileAndMemory()
        Dim Image() As Byte = SampleImage()
        Image(41) = 128
        Assert.Equal(2, ConfigOf(Image).SFuncControl.RFnMode)
        Image(41) = 129
        Assert.Equal(3, ConfigOf(Image).SFuncControl.RFnMode)
        ' A file that holds 2 or 3 loads as it is but saves as 128 or 129.
        Image(41) = 2
        Assert.Equal(128, ImageOf(ConfigOf(Image))(41))
        Image(41) = 3
        Assert.Equal(129, ImageOf(ConfigOf(Image))(41))
        Image(40) = 128
        Assert.Equal(128, ConfigOf(Image).SFuncControl.LFnMode)
    End Sub

    <Fact>
    Public Sub CompareToTellsEqualImagesFromDifferentOnes()
        Dim Image() As Byte = SampleImage()
        Assert.Equal(0, ConfigOf(Image).CompareTo(ConfigOf(Image)))
        For Each Offset As Integer In New Integer() {0, 20, 37, 41, 50, 84, 95, MatrixOffset + 300, ScanCodeTableOffset + 5, 2300, 2500, 2559}
            Dim Changed() As Byte = SampleImage()
            Changed(Offset) = CByte(Changed(Offset) Xor 1)
            Assert.Equal(1, ConfigOf(Image).CompareTo(ConfigOf(Changed)))
        Next
    End Sub

    <Fact>
    Public Sub CopyLeavesTheLastSixteenBytesAndClearZeroesAll()
        Dim Config As CFormatAB = ConfigOf(SampleImage())
        Dim Tail() As Byte = Config.Matrix1.Skip(144).ToArray()
        Config.CopyMatrix0To1()
        Assert.Equal(Config.Matrix0.Take(144), Config.Matrix1.Take(144))
        Assert.Equal(Tail, Config.Matrix1.Skip(144))
        Config.ClearMatrix0()
        Assert.All(Config.Matrix0, Sub(b) Assert.Equal(0, b))
    End Sub

    <Fact>
    Public Sub LoadRebuildsTheKeyNames()
        Dim Config As New CFormatAB()
        Assert.Equal("A", Config.SKKeyName(4))
        Assert.Equal("LFn", Config.SKFuncName(9))
        Config.SKKeyName(4) = "Mine"
        Config.IsSKKeyModified = True
        Config.Load(New IO.MemoryStream(SampleImage()))
        Assert.Equal("A", Config.SKKeyName(4))
        Assert.False(Config.IsSKKeyModified)
    End Sub

End Class
