''' <summary>
''' Test data and the answering of modal dialogs for the tests.
''' </summary>
Friend Module TestFiles

    ''' <summary>
    ''' A 2560-byte image whose byte i holds (i * 7 + 3) Mod 256, but for FormatID AB, RFnMode 128
    ''' (loaded as 2), the top bit of PWMAutoOffTimeHigh, and a scan code table that is all normal
    ''' keys but for entries 124 (macro), 125 (function) and 126 (normal, page 1).
    ''' </summary>
    Public Function SampleImage() As Byte()
        Dim Image(CFormatAB.conFileSize - 1) As Byte
        For i As Integer = 0 To Image.Length - 1
            Image(i) = CByte((i * 7 + 3) Mod 256)
        Next
        Image(0) = &HAB
        Image(41) = 128
        Image(83) = &HC8
        Array.Clear(Image, ScanCodeTableOffset, 256 * 6)
        Array.Copy(New Byte() {&H85, 4, 5, 6, 7, 8}, 0, Image, ScanCodeTableOffset + 124 * 6, 6)
        Array.Copy(New Byte() {&H40, &H11, 9, 10, 11, 12}, 0, Image, ScanCodeTableOffset + 125 * 6, 6)
        Array.Copy(New Byte() {0, &H47, &H2A, 1, 2, 3}, 0, Image, ScanCodeTableOffset + 126 * 6, 6)
        Return Image
    End Function

    Public Const MatrixOffset As Integer = 96
    Public Const ScanCodeTableOffset As Integer = 736

    Public Function TempFile(ByVal Image() As Byte) As String
        Dim Path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(Path, Image)
        Return Path
    End Function

    Public Function ImageOf(ByVal Config As CFormatAB) As Byte()
        Dim Stream As New IO.MemoryStream()
        Config.Save(Stream)
        Return Stream.ToArray()
    End Function

    Public Function ConfigOf(ByVal Image() As Byte) As CFormatAB
        Dim Config As New CFormatAB()
        Config.Load(New IO.MemoryStream(Image))
        Return Config
    End Function

    ''' <summary>
    ''' The main window as the program starts it.
    ''' </summary>
    Public Function ShowMainWindow() As FrmFormatAB
        Dim Form As New FrmFormatAB()
        Form.Show()
        Return Form
    End Function

    ''' <summary>
    ''' Hands the next modal dialog to Answer: a timer ticks in the dialog's own message loop.
    ''' </summary>
    Public Sub AnswerNextDialog(ByVal Answer As Action(Of Form))
        Dim Timer As New Timer With {.Interval = 50}
        AddHandler Timer.Tick, Sub()
                                   For Each Open As Form In Application.OpenForms
                                       If Open.Modal Then
                                           Timer.Stop()
                                           Answer(Open)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Timer.Start()
    End Sub

    ''' <summary>
    ''' The text of a message box, as Mono's MessageBox form keeps it.
    ''' </summary>
    Public Function MessageText(ByVal Box As Form) As String
        Return Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)
    End Function

End Module
