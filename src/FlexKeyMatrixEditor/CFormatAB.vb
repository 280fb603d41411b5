' Reads, holds, compares and writes a fixed 2560-byte keyboard configuration image. The image
' holds a header, a special-function control block, four 160-byte key matrices, a 256-entry scan
' code table and several byte tables. Load reads every field from a stream in one fixed order
' through a BinaryReader, and Save writes the same fields back in the same order. The sequence of
' reads and writes in those two methods is the file layout, so the two must change together.
' CompareTo walks the same fields and reports only equal or different. The constructor creates the
' nested objects and fills both name tables, and Load rebuilds the key names after each read.
Imports System.IO

''' <summary>
''' Public fields map one-to-one onto the image bytes. IComparable is implemented only to give an
''' equal/different test, not an ordering.
''' </summary>
Public Class CFormatAB
    Implements IComparable

#Region "Protocol specific constants"

    ''' <summary>
    ''' LFnMode and RFnMode are stored as plain Bytes, so nothing ties them to these two values.
    ''' After Load, RFnMode can also hold 2 or 3.
    ''' </summary>
    Public Enum FnKeyMode
        Level = 0
        Toggle = 1
    End Enum

    ''' <summary>
    ''' Sum of every section Load reads: 40 header + 56 control + 4×160 matrices (640) + 256×6 scan
    ''' entries (1536) + 2×18 key-type bytes + 136 + 92 + 20 + 4 = 2560.
    ''' </summary>
    Public Const conFileSize As Integer = 2560  '2.5KB
    ''' <summary>
    ''' Expected value of the first image byte, held in Header.FormatID. A new object starts with 0
    ''' there, and Save writes whatever the field holds.
    ''' </summary>
    Public Const conFormatID As Integer = 171
    ''' <summary>
    ''' Bytes per key matrix. The four matrices fill offsets 96 to 735, right after the 40-byte
    ''' header and the 56-byte control block.
    ''' </summary>
    Public Const conMatrixSize As Integer = 160

    'CFormatAB.Header constants
    Public Const conHeaderReserved0ByteNum As Integer = 7
    ''' <summary>
    ''' Header layout: FormatID (1) + Reserved0 (7) + MfrData (20) + Reserved1 (8) + two debounce
    ''' bytes + Reserved2 (2) = 40 bytes.
    ''' </summary>
    Public Const conMfrDataByteNum As Integer = 20
    Public Const conHeaderReserved1ByteNum As Integer = 8
    Public Const conHeaderReserved2ByteNum As Integer = 2

    'CFormatAB.SFuncControl constants
    Public Const conSCOStateTableSize As Integer = 16
    ''' <summary>
    ''' Both the SCO state table and the PWM level table are 16 bytes. With the scalar fields and
    ''' the two reserved runs, the control block comes to 56 bytes (offsets 40 to 95).
    ''' </summary>
    Public Const conPWMLevelTableSize As Integer = 16
    ''' <summary>
    ''' These two counts are Byte, unlike the Integer constants around them. They widen to Integer
    ''' without change where array bounds and ReadBytes use them.
    ''' </summary>
    Public Const conSFuncControlReserved0ByteNum As Byte = 1
    Public Const conSFuncControlReserved1ByteNum As Byte = 6

    'CFormatAB.ScanCodeEntry constants
    Public Const conScanCodeTableSize As Integer = 256

    'CFormatAB.PS2Set3KeyTypeTable constants
    Public Const conPS2Set3KeyTypeTableSize As Integer = 18

    'Ext PS/2 <--> SK Key table constants
    Public Const conExtPS2CodeToSKeySize As Integer = 136
    ''' <summary>
    ''' The two external PS/2 tables are read back to back: 136 bytes at offset 2308, then 92 bytes
    ''' at 2444.
    ''' </summary>
    Public Const conExtPS2E0CodeToSKeySize As Integer = 92

    'CFormatAB.GhostDisabledFlagByte constants
    Public Const conGhostDisabledFlagByteSize As Integer = 20

    'CFormatAB.Unused constants
    Public Const conUnusedByteNum As Integer = 4

    'SK6417x constants
    Public Const conSKKeyNum As Integer = 256
    ''' <summary>
    ''' GenerateFuncName fills function names for indices 0 to 128. The same value 129 is the stored
    ''' RFnMode byte that Load maps to 3 and that Save writes back for 3.
    ''' </summary>
    Public Const conSKFuncNum As Integer = 129

#End Region

    ''' <summary>
    ''' Created in the constructor. Load writes into this existing object field by field rather than
    ''' replacing it.
    ''' </summary>
    Public Header As CHeader
    Public SFuncControl As CSFuncControl
    ''' <summary>
    ''' Load replaces each matrix array with the one ReadBytes returns. The new length is 160 unless
    ''' the stream ran short.
    ''' </summary>
    Public Matrix0(conMatrixSize - 1) As Byte
    Public Matrix1(conMatrixSize - 1) As Byte
    Public Matrix2(conMatrixSize - 1) As Byte
    Public Matrix3(conMatrixSize - 1) As Byte
    ''' <summary>
    ''' Holds 256 entry objects created in the constructor. Load, Save and CompareTo visit them in
    ''' index order, six bytes per entry.
    ''' </summary>
    Public ScanCodeTable(conScanCodeTableSize - 1) As CScanCodeEntry
    ''' <summary>
    ''' Two 18-byte tables stored consecutively, the typematic table before the make-only table.
    ''' </summary>
    Public PS2Set3KeyTypeTypematic(conPS2Set3KeyTypeTableSize - 1) As Byte
    Public PS2Set3KeyTypeMakeOnly(conPS2Set3KeyTypeTableSize - 1) As Byte
    Public ExtPS2CodeToSKey(conExtPS2CodeToSKeySize - 1) As Byte
    Public ExtPS2E0CodeToSKey(conExtPS2E0CodeToSKeySize - 1) As Byte
    ''' <summary>
    ''' 20 bytes at offset 2536, read, compared and written back byte for byte.
    ''' </summary>
    Public GhostDisabledFlagByte(conGhostDisabledFlagByteSize - 1) As Byte
    ''' <summary>
    ''' Final 4 bytes of the image (offsets 2556 to 2559). Keeping them lets Save produce the full
    ''' 2560 bytes.
    ''' </summary>
    Public Unused(conUnusedByteNum - 1) As Byte

    'These names cannot be modified.
    Public SKKeyName(conSKKeyNum - 1) As String
    ''' <summary>
    ''' Indexed 0 to 128. The constructor fills it, and Load does not refill it.
    ''' </summary>
    Public SKFuncName(conSKFuncNum - 1) As String
    ''' <summary>
    ''' GenerateSKKeyName resets this to False, so every Load clears it. Nothing in this class sets
    ''' it to True.
    ''' </summary>
    Public IsSKKeyModified As Boolean

    '---------------------------------------------------------------------------------------------
    'Method: Constructor
    'Purpose: 
    '   Initializes the class object.
    '
    'History
    '09/01/2010 - Created method.
    '---------------------------------------------------------------------------------------------
    Public Sub New()

        'Initialize key map table.
        Header = New CHeader()
        SFuncControl = New CSFuncControl()
        ' Until each entry object is created, the array holds only Nothing references. Load, Save
        ' and CompareTo dereference all 256 entries.
        For i As Integer = 0 To conScanCodeTableSize - 1
            ScanCodeTable(i) = New CScanCodeEntry()
        Next i

        ' Both name tables are filled here, so a new object has names before any Load.
        GenerateSKKeyName()
        GenerateFuncName()

    End Sub 'New

    ''' <summary>
    ''' Zeroes all 160 bytes in place. The array object stays the same, so any other reference to it
    ''' sees the cleared bytes.
    ''' </summary>
    Public Sub ClearMatrix0()
        For i As Integer = 0 To conMatrixSize - 1
            Matrix0(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Same in-place zeroing as ClearMatrix0, applied to Matrix1.
    ''' </summary>
    Public Sub ClearMatrix1()
        For i As Integer = 0 To conMatrixSize - 1
            Matrix1(i) = 0
        Next
    End Sub

    Public Sub ClearMatrix2()
        For i As Integer = 0 To conMatrixSize - 1
            Matrix2(i) = 0
        Next
    End Sub

    Public Sub ClearMatrix3()
        For i As Integer = 0 To conMatrixSize - 1
            Matrix3(i) = 0
        Next
    End Sub

    ''' <summary>
    ''' Copies only indices 0 to 143, the first 144 of the 160 bytes, so bytes 144 to 159 of Matrix1
    ''' keep their previous values. The copy is element by element, so the two arrays remain
    ''' separate objects.
    ''' </summary>
    Public Sub CopyMatrix0To1()
        For i As Integer = 0 To 143
            Matrix1(i) = Matrix0(i)
        Next
    End Sub

    ''' <summary>
    ''' Same 144-byte range as CopyMatrix0To1, into Matrix2.
    ''' </summary>
    Public Sub CopyMatrix0To2()
        For i As Integer = 0 To 143
            Matrix2(i) = Matrix0(i)
        Next
    End Sub

    ''' <summary>
    ''' Same 144-byte range, into Matrix3.
    ''' </summary>
    Public Sub CopyMatrix0To3()
        For i As Integer = 0 To 143
            Matrix3(i) = Matrix0(i)
        Next
    End Sub

    ''' <summary>
    ''' Copies between the two upper matrices over the same 144-byte range, leaving Matrix3 bytes
    ''' 144 to 159 untouched.
    ''' </summary>
    Public Sub CopyMatrix2To3()
        For i As Integer = 0 To 143
            Matrix3(i) = Matrix2(i)
        Next
    End Sub

    '*******************************************************************************
    'Method Name: Object.CompareTo
    'Purpose: 
    '   Compares the configuration settings and states between two CFormatAB
    '   objects.
    'Parameters:
    '   obj - CFormatAB object to compare to
    'Returns:
    '   1 - The objects have different configuration or states.
    '   0 - The objects have identical configuration and states.
    'Programmer Notes:
    '  *This function is NOT symmetrical with Object.CopyTo.
    ' Object.CompareTo does a deep comparison between multi-level objects.
    '   CDeviceConfig:
    '     -CFormatAB:                         Implemented
    '      >HeaderInfo:                       Implemented
    '        -string MfrData[]:               Implemented
    '        -byte[] Reserved0[]:             Implemented
    '        -byte[] Reserved1[]:             Implemented
    '      >ScanCodeEntry:                 Implemented
    '----------------------------------------------------------------------------
    'Modification history:
    '
    '09/01/2010 - Created function.
    '  Implemented all implemented checks.
    '*******************************************************************************
    Public Function CompareTo(ByVal obj As Object) As Integer _
        Implements System.IComparable.CompareTo

        'Return 1 "not equal"
        'Return 0 "equal"

        'Declare local variables
        Dim CompareToObj As CFormatAB = DirectCast(obj, CFormatAB)
        ' The DirectCast above throws InvalidCastException for an argument of any other type. A
        ' Nothing argument passes the cast but fails on the first member access. Results are only
        ' 1 or 0, never negative, so this serves as an equality test rather than for ordering.
        Dim i As Integer

        'Compare header
        If Header.FormatID <> CompareToObj.Header.FormatID Then
            ' Checks stop at the first difference. For example, two images that differ only in
            ' FormatID return 1 before any array is examined.
            Return 1
        Else
            ' Loops run to the constant sizes, so both objects must hold arrays at least that
            ' long, as they do after the constructor or a complete Load.
            For i = 0 To conHeaderReserved0ByteNum - 1
                If Header.Reserved0(i) <> CompareToObj.Header.Reserved0(i) Then
                    Return 1
                End If
            Next
            ' MfrData is a Byte array, compared byte by byte like the reserved runs.
            For i = 0 To conMfrDataByteNum - 1
                If Header.MfrData(i) <> CompareToObj.Header.MfrData(i) Then
                    Return 1
                End If
            Next
            For i = 0 To conHeaderReserved1ByteNum - 1
                If Header.Reserved1(i) <> CompareToObj.Header.Reserved1(i) Then
                    Return 1
                End If
            Next
            If Header.DebounceDownTime <> CompareToObj.Header.DebounceDownTime Then
                Return 1
            End If
            If Header.DebounceUpTime <> CompareToObj.Header.DebounceUpTime Then
                Return 1
            End If
            For i = 0 To conHeaderReserved2ByteNum - 1
                If Header.Reserved2(i) <> CompareToObj.Header.Reserved2(i) Then
                    Return 1
                End If
            Next
        End If

        ' Uses Or, not OrElse, so both sides are always evaluated. With plain Byte comparisons
        ' this changes only the amount of work, not the result.
        If (SFuncControl.LFnMode <> CompareToObj.SFuncControl.LFnMode) Or _
           (SFuncControl.RFnMode <> CompareToObj.SFuncControl.RFnMode) Then
            Return 1
        End If

        'Compare state table settings
        If (SFuncControl.GPOPowerOnState <> CompareToObj.SFuncControl.GPOPowerOnState) Or _
           (SFuncControl.GPOConfig0 <> CompareToObj.SFuncControl.GPOConfig0) Or _
           (SFuncControl.GPOConfig1 <> CompareToObj.SFuncControl.GPOConfig1) Then
            Return 1
        End If

        'Comapre SCO table settings
        If (SFuncControl.SCOStateNum <> CompareToObj.SFuncControl.SCOStateNum) Or _
           (SFuncControl.SCOPowerOnState <> CompareToObj.SFuncControl.SCOPowerOnState) Or _
           (SFuncControl.SCOGPOMask <> CompareToObj.SFuncControl.SCOGPOMask) Then
            Return 1
        Else
            ' The whole 16-byte table is compared even when SCOStateNum is smaller, so differences
            ' in trailing entries also return 1.
            For i = 0 To conSCOStateTableSize - 1
                If SFuncControl.SCOStateTable(i) <> CompareToObj.SFuncControl.SCOStateTable(i) Then
                    Return 1
                End If
            Next i
        End If

        'Compare PWM table settings
        If (SFuncControl.PWMPeriod <> CompareToObj.SFuncControl.PWMPeriod) Or _
           (SFuncControl.PWMLevelNum <> CompareToObj.SFuncControl.PWMLevelNum) Or _
           (SFuncControl.PWMPowerOnLevel <> CompareToObj.SFuncControl.PWMPowerOnLevel) Or _
           (SFuncControl.PWMAutoOffTimeHigh <> CompareToObj.SFuncControl.PWMAutoOffTimeHigh) Or _
           (SFuncControl.PWMAutoOffTimeMid <> CompareToObj.SFuncControl.PWMAutoOffTimeMid) Or _
           (SFuncControl.PWMAutoOffTimeLow <> CompareToObj.SFuncControl.PWMAutoOffTimeLow) Then
            Return 1
        Else
            ' As with the SCO table, all 16 PWM levels are compared regardless of PWMLevelNum.
            For i = 0 To conPWMLevelTableSize - 1
                If SFuncControl.PWMLevelTable(i) <> CompareToObj.SFuncControl.PWMLevelTable(i) Then
                    Return 1
                End If
            Next i
        End If

        'Compare Scroll table settings
        If SFuncControl.LEDInverted <> CompareToObj.SFuncControl.LEDInverted Then
            Return 1
        Else
            For i = 0 To conSFuncControlReserved0ByteNum - 1
                If SFuncControl.Reserved0(i) <> CompareToObj.SFuncControl.Reserved0(i) Then
                    Return 1
                End If
            Next
        End If

        'Compare Macro table settings.
        If SFuncControl.SuspendControl <> CompareToObj.SFuncControl.SuspendControl Then
            Return 1
        End If
        ' SuspendControl and EmergencyLEDAutoOffTime sit in the last 8 bytes of the control block
        ' together with Reserved1.
        If SFuncControl.EmergencyLEDAutoOffTime <> CompareToObj.SFuncControl.EmergencyLEDAutoOffTime Then
            Return 1
        Else
            For i = 0 To conSFuncControlReserved1ByteNum - 1
                If SFuncControl.Reserved1(i) <> CompareToObj.SFuncControl.Reserved1(i) Then
                    Return 1
                End If
            Next
        End If

        'Scan code matrices.
        For i = 0 To conMatrixSize - 1
            ' Each matrix is compared across all 160 bytes, including bytes 144 to 159 that the
            ' copy methods leave alone.
            If Matrix0(i) <> CompareToObj.Matrix0(i) Then
                Return 1
            End If
        Next
        For i = 0 To conMatrixSize - 1
            If Matrix1(i) <> CompareToObj.Matrix1(i) Then
                Return 1
            End If
        Next
        For i = 0 To conMatrixSize - 1
            If Matrix2(i) <> CompareToObj.Matrix2(i) Then
                Return 1
            End If
        Next
        For i = 0 To conMatrixSize - 1
            If Matrix3(i) <> CompareToObj.Matrix3(i) Then
                Return 1
            End If
        Next

        'Scan Code Table.
        For i = 0 To conScanCodeTableSize - 1
            ' All six bytes of each entry must match. Entries are compared field by field, not by
            ' object reference.
            If (ScanCodeTable(i).Flag <> CompareToObj.ScanCodeTable(i).Flag) _
               Or (ScanCodeTable(i).USBCode1 <> CompareToObj.ScanCodeTable(i).USBCode1) _
               Or (ScanCodeTable(i).USBCode0 <> CompareToObj.ScanCodeTable(i).USBCode0) _
               Or (ScanCodeTable(i).PS2Set1Code <> CompareToObj.ScanCodeTable(i).PS2Set1Code) _
               Or (ScanCodeTable(i).PS2Set2Code <> CompareToObj.ScanCodeTable(i).PS2Set2Code) _
               Or (ScanCodeTable(i).PS2Set3Code <> CompareToObj.ScanCodeTable(i).PS2Set3Code) Then
                Return 1
            End If
        Next

        'PS/2 set 3 key type table.
        For i = 0 To conPS2Set3KeyTypeTableSize - 1
            ' The typematic and make-only tables are compared separately, in the same order the
            ' image stores them.
            If PS2Set3KeyTypeTypematic(i) <> CompareToObj.PS2Set3KeyTypeTypematic(i) Then
                Return 1
            End If
        Next
        For i = 0 To conPS2Set3KeyTypeTableSize - 1
            If PS2Set3KeyTypeMakeOnly(i) <> CompareToObj.PS2Set3KeyTypeMakeOnly(i) Then
                Return 1
            End If
        Next

        'Ext PS/2 --> SK Key Table.
        For i = 0 To conExtPS2CodeToSKeySize - 1
            If ExtPS2CodeToSKey(i) <> CompareToObj.ExtPS2CodeToSKey(i) Then
                Return 1
            End If
        Next
        For i = 0 To conExtPS2E0CodeToSKeySize - 1
            If ExtPS2E0CodeToSKey(i) <> CompareToObj.ExtPS2E0CodeToSKey(i) Then
                Return 1
            End If
        Next

        'Ghost disabled flags.
        For i = 0 To conGhostDisabledFlagByteSize - 1
            If GhostDisabledFlagByte(i) <> CompareToObj.GhostDisabledFlagByte(i) Then
                Return 1
            End If
        Next
        For i = 0 To conUnusedByteNum - 1
            If Unused(i) <> CompareToObj.Unused(i) Then
                Return 1
            End If
        Next

        ' Reached only when every compared field matched. SKKeyName, SKFuncName and
        ' IsSKKeyModified take no part in the comparison.
        Return 0

    End Function 'CompareTo

    '*******************************************************************************
    'Function: Load
    'Purpose: 
    '   Loads the config from the specified data stream.
    'Parameters:
    '   dataStream - stream to load config from
    'Returns:
    '   None
    'Side Effects:
    '   FormatAB object configuration data is changed.
    ' History
    '09/01/2010 - Created method.
    '*******************************************************************************
    Public Sub Load(ByVal dataStream As Stream)
        ' Reading Length requires a seekable stream. A stream that cannot seek throws
        ' NotSupportedException here.
        If dataStream.Length < conFileSize Then
        End If

        ' Reading starts at the stream's current position, not at 0, so the stream must be
        ' positioned at the image start. ReadByte throws EndOfStreamException when the stream runs
        ' out, while ReadBytes returns a shorter array instead.
        Dim structReader As BinaryReader = New BinaryReader(dataStream)

        'Read header.
        Header.FormatID = structReader.ReadByte()
        If Header.FormatID <> conFormatID Then
        End If 'Compare ID.
        ' ReadBytes returns a new array, so these assignments replace the arrays CHeader created
        ' rather than filling them.
        Header.Reserved0 = structReader.ReadBytes(conHeaderReserved0ByteNum)
        Header.MfrData = structReader.ReadBytes(conMfrDataByteNum)
        Header.Reserved1 = structReader.ReadBytes(conHeaderReserved1ByteNum)
        Header.DebounceDownTime = structReader.ReadByte()
        Header.DebounceUpTime = structReader.ReadByte()
        Header.Reserved2 = structReader.ReadBytes(conHeaderReserved2ByteNum)

        ' LFnMode is taken as stored. Only RFnMode goes through the translation below.
        SFuncControl.LFnMode = structReader.ReadByte
        ' The stored RFn byte is translated: 128 becomes 2, 129 becomes 3, and any other value is
        ' kept. For example, a file byte of 129 gives RFnMode = 3, which Save writes back as 129.
        ' A stored 2 or 3 loads unchanged but is later written as 128 or 129.
        Dim tmpSKFnNum As Byte = structReader.ReadByte

        'convert from Format IIa to 4126
        If tmpSKFnNum = 128 Then
            tmpSKFnNum = 2  'Toggle key behavior
            'convert from Format IIa to 4126 
        ElseIf tmpSKFnNum = conSKFuncNum Then
            tmpSKFnNum = 3
        End If
        SFuncControl.RFnMode = tmpSKFnNum

        'State table.
        SFuncControl.GPOPowerOnState = structReader.ReadByte()
        SFuncControl.GPOConfig0 = structReader.ReadByte()
        SFuncControl.GPOConfig1 = structReader.ReadByte()

        'SCO.
        SFuncControl.SCOStateNum = structReader.ReadByte()
        SFuncControl.SCOPowerOnState = structReader.ReadByte()
        SFuncControl.SCOStateTable = structReader.ReadBytes(conSCOStateTableSize)
        ' SCOGPOMask follows the 16-byte state table in the image (offset 63), so the read comes
        ' after the table rather than with the other SCO scalars.
        SFuncControl.SCOGPOMask = structReader.ReadByte()

        'PWM.
        SFuncControl.PWMPeriod = structReader.ReadByte()
        SFuncControl.PWMLevelNum = structReader.ReadByte()
        SFuncControl.PWMPowerOnLevel = structReader.ReadByte()
        ' Offsets in the control block: PWMPeriod at 64, the 16-byte level table at 67 to 82, then
        ' the three auto-off bytes at 83 to 85.
        SFuncControl.PWMLevelTable = structReader.ReadBytes(conPWMLevelTableSize)
        SFuncControl.PWMAutoOffTimeHigh = structReader.ReadByte()
        SFuncControl.PWMAutoOffTimeMid = structReader.ReadByte()
        SFuncControl.PWMAutoOffTimeLow = structReader.ReadByte()

        'Scroll.
        SFuncControl.LEDInverted = structReader.ReadByte
        ' LEDInverted is at offset 86 and this one reserved byte at 87. Suspend control, the
        ' emergency auto-off time and six reserved bytes complete the block up to offset 95.
        SFuncControl.Reserved0 = structReader.ReadBytes(conSFuncControlReserved0ByteNum)

        'Macros.
        SFuncControl.SuspendControl = structReader.ReadByte()
        SFuncControl.EmergencyLEDAutoOffTime = structReader.ReadByte()
        SFuncControl.Reserved1 = structReader.ReadBytes(conSFuncControlReserved1ByteNum)

        'Scan code matrices.
        Matrix0 = structReader.ReadBytes(conMatrixSize)
        ' Matrix0 was read from offset 96. Matrix1, Matrix2 and Matrix3 follow at 256, 416 and
        ' 576.
        Matrix1 = structReader.ReadBytes(conMatrixSize)
        Matrix2 = structReader.ReadBytes(conMatrixSize)
        Matrix3 = structReader.ReadBytes(conMatrixSize)

        'Scan code table.
        For codeIndex As Integer = 0 To conScanCodeTableSize - 1
            ' Each entry is six consecutive bytes starting at offset 736, so entry n begins at 736
            ' + 6n. For example, entry 255 occupies 2266 to 2271.
            ScanCodeTable(codeIndex).Flag = structReader.ReadByte()
            ScanCodeTable(codeIndex).USBCode1 = structReader.ReadByte()
            ScanCodeTable(codeIndex).USBCode0 = structReader.ReadByte()
            ScanCodeTable(codeIndex).PS2Set1Code = structReader.ReadByte()
            ScanCodeTable(codeIndex).PS2Set2Code = structReader.ReadByte()
            ScanCodeTable(codeIndex).PS2Set3Code = structReader.ReadByte()
        Next

        'PS2Set3KeyTypeTypematic table
        PS2Set3KeyTypeTypematic = structReader.ReadBytes(conPS2Set3KeyTypeTableSize)
        ' The typematic table sits at 2272 and the make-only table at 2290.
        PS2Set3KeyTypeMakeOnly = structReader.ReadBytes(conPS2Set3KeyTypeTableSize)

        ExtPS2CodeToSKey = structReader.ReadBytes(conExtPS2CodeToSKeySize)
        ExtPS2E0CodeToSKey = structReader.ReadBytes(conExtPS2E0CodeToSKeySize)

        ' Ghost flags occupy 2536 to 2555 and the last 4 bytes 2556 to 2559, bringing the total
        ' read to 2560.
        GhostDisabledFlagByte = structReader.ReadBytes(conGhostDisabledFlagByteSize)
        Unused = structReader.ReadBytes(conUnusedByteNum)

        ' Key names are rebuilt after reading, which also clears IsSKKeyModified. Function names
        ' are left as they were.
        GenerateSKKeyName()

        ' Closing the reader also closes dataStream, so the caller cannot use the stream after
        ' Load returns.
        structReader.Close()

    End Sub 'Load

    '*******************************************************************************
    'Method Name: Object.Save
    'Purpose: 
    '   This function saves the configuration data to the spedified stream.
    'Parameters:
    '   dataStream - stream at which to save config.
    'Return:
    '   None.
    'Side effects:
    '   Writes data to the data stream.
    '----------------------------------------------------------------------------
    'Modification history:
    '
    '09/01/2010 - Created function.
    '*******************************************************************************
    Public Sub Save(ByVal dataStream As Stream)

        'Declare local variables
        Dim Temp As Byte
        ' Writing starts at the stream's current position. Each scalar field is a Byte, so the
        ' Byte overload writes exactly one byte, and each array is written in full at its current
        ' length. With constructor-sized or fully loaded arrays the output is 2560 bytes.
        Dim structWriter As BinaryWriter = New BinaryWriter(dataStream)

        'Write header.
        structWriter.Write(Header.FormatID)
        structWriter.Write(Header.Reserved0)
        structWriter.Write(Header.MfrData)
        structWriter.Write(Header.Reserved1)
        structWriter.Write(Header.DebounceDownTime)
        structWriter.Write(Header.DebounceUpTime)
        structWriter.Write(Header.Reserved2)

        ' LFnMode is written as held. Only RFnMode goes through the reverse of Load's translation.
        structWriter.Write(SFuncControl.LFnMode)

        'Write RFnMode.
        Temp = SFuncControl.RFnMode
        'convert from 4126 to Format IIa
        If Temp = 2 Then            'Toggle key behavior
            Temp = 128
            'convert from 4126 to Format IIa
        ElseIf Temp = 3 Then
            ' For example, RFnMode 3 is stored as 129, the same value Load turns back into 3.
            Temp = conSKFuncNum
        End If
        ' Temp is a Byte, so this writes one byte. Any RFnMode other than 2 or 3 passes through
        ' unchanged.
        structWriter.Write(Temp)

        'Write state table.
        structWriter.Write(SFuncControl.GPOPowerOnState)
        structWriter.Write(SFuncControl.GPOConfig0)
        structWriter.Write(SFuncControl.GPOConfig1)

        'Build SCO table.
        structWriter.Write(SFuncControl.SCOStateNum)
        structWriter.Write(SFuncControl.SCOPowerOnState)
        ' Written in the same order Load reads, with SCOGPOMask after the table. Moving any Write
        ' in this method shifts every later offset in the image.
        structWriter.Write(SFuncControl.SCOStateTable)
        structWriter.Write(SFuncControl.SCOGPOMask)

        'Build PWM table.
        structWriter.Write(SFuncControl.PWMPeriod)
        structWriter.Write(SFuncControl.PWMLevelNum)
        structWriter.Write(SFuncControl.PWMPowerOnLevel)
        structWriter.Write(SFuncControl.PWMLevelTable)
        structWriter.Write(SFuncControl.PWMAutoOffTimeHigh)
        structWriter.Write(SFuncControl.PWMAutoOffTimeMid)
        structWriter.Write(SFuncControl.PWMAutoOffTimeLow)

        'Build Scroll table.
        structWriter.Write(SFuncControl.LEDInverted)
        structWriter.Write(SFuncControl.Reserved0)

        'Build Macro table.
        structWriter.Write(SFuncControl.SuspendControl)
        structWriter.Write(SFuncControl.EmergencyLEDAutoOffTime)
        structWriter.Write(SFuncControl.Reserved1)

        'Scan code matrices.
        structWriter.Write(Matrix0)
        ' Matrices go out contiguously at offsets 96 to 735.
        structWriter.Write(Matrix1)
        structWriter.Write(Matrix2)
        structWriter.Write(Matrix3)

        'Build scan code table.
        For codeIndex As Integer = 0 To conScanCodeTableSize - 1
            ' Byte order within an entry matches Load: Flag, USBCode1, USBCode0, then the three
            ' PS/2 set codes.
            structWriter.Write(ScanCodeTable(codeIndex).Flag)
            structWriter.Write(ScanCodeTable(codeIndex).USBCode1)
            structWriter.Write(ScanCodeTable(codeIndex).USBCode0)
            structWriter.Write(ScanCodeTable(codeIndex).PS2Set1Code)
            structWriter.Write(ScanCodeTable(codeIndex).PS2Set2Code)
            structWriter.Write(ScanCodeTable(codeIndex).PS2Set3Code)
        Next

        structWriter.Write(PS2Set3KeyTypeTypematic)
        structWriter.Write(PS2Set3KeyTypeMakeOnly)

        structWriter.Write(ExtPS2CodeToSKey)
        structWriter.Write(ExtPS2E0CodeToSKey)

        ' These last two writes cover offsets 2536 to 2559.
        structWriter.Write(GhostDisabledFlagByte)
        structWriter.Write(Unused)

        ' Close flushes the writer and closes dataStream as well, so the stream cannot be used
        ' after Save.
        structWriter.Close()

    End Sub 'Save

    ''' <summary>
    ''' Fills all 256 entries of SKKeyName by index and clears IsSKKeyModified. The constructor and
    ''' the end of Load both call it, so names assigned elsewhere are replaced each time.
    ''' </summary>
    Public Sub GenerateSKKeyName()

        IsSKKeyModified = False
        SKKeyName(0) = "No Key"
        SKKeyName(1) = "ROLLOVER"
        SKKeyName(2) = "POSTFAIL"
        SKKeyName(3) = "UNDEFINED"
        SKKeyName(4) = "A"
        SKKeyName(5) = "B"
        SKKeyName(6) = "C"
        SKKeyName(7) = "D"
        SKKeyName(8) = "E"
        SKKeyName(9) = "F"
        SKKeyName(10) = "G"
        SKKeyName(11) = "H"
        SKKeyName(12) = "I"
        SKKeyName(13) = "J"
        SKKeyName(14) = "K"
        SKKeyName(15) = "L"
        SKKeyName(16) = "M"
        SKKeyName(17) = "N"
        SKKeyName(18) = "O"
        SKKeyName(19) = "P"
        SKKeyName(20) = "Q"
        SKKeyName(21) = "R"
        SKKeyName(22) = "S"
        SKKeyName(23) = "T"
        SKKeyName(24) = "U"
        SKKeyName(25) = "V"
        SKKeyName(26) = "W"
        SKKeyName(27) = "X"
        SKKeyName(28) = "Y"
        SKKeyName(29) = "Z"
        SKKeyName(30) = "1"
        SKKeyName(31) = "2"
        SKKeyName(32) = "3"
        SKKeyName(33) = "4"
        SKKeyName(34) = "5"
        SKKeyName(35) = "6"
        SKKeyName(36) = "7"
        SKKeyName(37) = "8"
        SKKeyName(38) = "9"
        SKKeyName(39) = "0"
        SKKeyName(40) = "ENTER"
        SKKeyName(41) = "ESC"
        SKKeyName(42) = "BACKSPACE"
        SKKeyName(43) = "TAB"
        SKKeyName(44) = "SPACE"
        SKKeyName(45) = "-/_"
        SKKeyName(46) = "=/+"
        SKKeyName(47) = "[/{"
        SKKeyName(48) = "]/}"
        SKKeyName(49) = "\/|"
        SKKeyName(50) = "KEY42"
        SKKeyName(51) = ";/:"
        ' In a VB string literal a doubled quote stands for one quote character, so this name is
        ' the apostrophe, a slash and a double quote.
        SKKeyName(52) = "'/"""
        SKKeyName(53) = "`/~"
        SKKeyName(54) = ",/<"
        SKKeyName(55) = "./>"
        SKKeyName(56) = "//?"
        SKKeyName(57) = "CAPSLOCK"
        SKKeyName(58) = "F1"
        SKKeyName(59) = "F2"
        SKKeyName(60) = "F3"
        SKKeyName(61) = "F4"
        SKKeyName(62) = "F5"
        SKKeyName(63) = "F6"
        SKKeyName(64) = "F7"
        SKKeyName(65) = "F8"
        SKKeyName(66) = "F9"
        SKKeyName(67) = "F10"
        SKKeyName(68) = "F11"
        SKKeyName(69) = "F12"
        SKKeyName(70) = "PRINT SCRN"
        SKKeyName(71) = "SCROLLOCK"
        SKKeyName(72) = "PAUSE"
        SKKeyName(73) = "INSERT"
        SKKeyName(74) = "HOME"
        SKKeyName(75) = "PAGE UP"
        SKKeyName(76) = "DELETE"
        SKKeyName(77) = "END"
        SKKeyName(78) = "PAGE DOWN"
        SKKeyName(79) = "ARWR"
        SKKeyName(80) = "ARWL"
        SKKeyName(81) = "ARWDN"
        SKKeyName(82) = "ARWUP"
        SKKeyName(83) = "NUMLOCK"
        SKKeyName(84) = "N/"
        SKKeyName(85) = "N*"
        SKKeyName(86) = "N-"
        SKKeyName(87) = "N+"
        SKKeyName(88) = "NENTER"
        SKKeyName(89) = "N1"
        SKKeyName(90) = "N2"
        SKKeyName(91) = "N3"
        SKKeyName(92) = "N4"
        SKKeyName(93) = "N5"
        SKKeyName(94) = "N6"
        SKKeyName(95) = "N7"
        SKKeyName(96) = "N8"
        SKKeyName(97) = "N9"
        SKKeyName(98) = "N0"
        SKKeyName(99) = "N."
        SKKeyName(100) = "KEY45"
        SKKeyName(101) = "APPL"
        SKKeyName(102) = "POWER"
        SKKeyName(103) = "N="
        SKKeyName(104) = "F13"
        SKKeyName(105) = "F14"
        SKKeyName(106) = "F15"
        SKKeyName(107) = "F16"
        SKKeyName(108) = "F17"
        SKKeyName(109) = "F18"
        SKKeyName(110) = "F19"
        SKKeyName(111) = "F20"
        SKKeyName(112) = "F21"
        SKKeyName(113) = "F22"
        SKKeyName(114) = "F23"
        SKKeyName(115) = "F24"
        SKKeyName(116) = "LCTRL"
        SKKeyName(117) = "LSHIFT"
        SKKeyName(118) = "LALT"
        SKKeyName(119) = "LWIN"
        SKKeyName(120) = "RCTRL"
        SKKeyName(121) = "RSHIFT"
        SKKeyName(122) = "RALT"
        SKKeyName(123) = "RWIN"
        SKKeyName(124) = "SK124"
        SKKeyName(125) = "SK125"
        SKKeyName(126) = "SK126"
        SKKeyName(127) = "SK127"
        SKKeyName(128) = "SK128"
        SKKeyName(129) = "SK129"
        SKKeyName(130) = "SK130"
        SKKeyName(131) = "SK131"
        SKKeyName(132) = "SK132"
        SKKeyName(133) = "KEY107"
        SKKeyName(134) = "KEY="
        SKKeyName(135) = "INTL1"
        SKKeyName(136) = "INTL2"
        SKKeyName(137) = "INTL3"
        SKKeyName(138) = "INTL4"
        SKKeyName(139) = "INTL5"
        SKKeyName(140) = "INTL6"
        SKKeyName(141) = "INTL7"
        SKKeyName(142) = "INTL8"
        SKKeyName(143) = "INTL9"
        SKKeyName(144) = "LANG1"
        SKKeyName(145) = "LANG2"
        SKKeyName(146) = "LANG3"
        SKKeyName(147) = "LANG4"
        SKKeyName(148) = "LANG5"
        SKKeyName(149) = "LANG6"
        SKKeyName(150) = "LANG7"
        SKKeyName(151) = "LANG8"
        SKKeyName(152) = "LANG9"
        SKKeyName(153) = "PWR"
        SKKeyName(154) = "SLEEP"
        SKKeyName(155) = "WAKE"
        SKKeyName(156) = "DELAY"
        SKKeyName(157) = "EJECT"
        SKKeyName(158) = "LFN"
        SKKeyName(159) = "RFN"
        SKKeyName(160) = "HELP"
        SKKeyName(161) = "NXTRK"
        SKKeyName(162) = "PVTRK"
        SKKeyName(163) = "STOP"
        SKKeyName(164) = "PLAY"
        SKKeyName(165) = "VOL"
        SKKeyName(166) = "MUTE"
        SKKeyName(167) = "BASS"
        SKKeyName(168) = "TREBLE"
        SKKeyName(169) = "BASSBOOST"
        SKKeyName(170) = "LOUDNESS"
        SKKeyName(171) = "VOLUP"
        SKKeyName(172) = "VOLDN"
        SKKeyName(173) = "BASSUP"
        SKKeyName(174) = "BASSDN"
        SKKeyName(175) = "TREBUP"
        SKKeyName(176) = "TREBDN"
        SKKeyName(177) = "CCFG"
        SKKeyName(178) = "WORD"
        SKKeyName(179) = "SPRD"
        SKKeyName(180) = "EMAIL"
        SKKeyName(181) = "CALND"
        SKKeyName(182) = "CALC"
        SKKeyName(183) = "AV"
        SKKeyName(184) = "LBRWS"
        SKKeyName(185) = "WBRWS"
        SKKeyName(186) = "CHAT"
        SKKeyName(187) = "LGOFF"
        SKKeyName(188) = "NXAPP"
        SKKeyName(189) = "PVAPP"
        SKKeyName(190) = "SPELL"
        SKKeyName(191) = "FBRWS"
        SKKeyName(192) = "NEW"
        SKKeyName(193) = "OPEN"
        SKKeyName(194) = "CLOSE"
        SKKeyName(195) = "SAVE"
        SKKeyName(196) = "PRINT"
        SKKeyName(197) = "UNDO"
        SKKeyName(198) = "COPY"
        SKKeyName(199) = "CUT"
        SKKeyName(200) = "PASTE"
        SKKeyName(201) = "WSEARCH"
        SKKeyName(202) = "WHOME"
        SKKeyName(203) = "WBACK"
        SKKeyName(204) = "WFWD"
        SKKeyName(205) = "WSTOP"
        SKKeyName(206) = "WRFSH"
        SKKeyName(207) = "WBKMK"
        SKKeyName(208) = "REDO"
        SKKeyName(209) = "REPLY"
        SKKeyName(210) = "MSFWD"
        SKKeyName(211) = "SEND"
        SKKeyName(212) = "OFFICE"
        SKKeyName(213) = "TASK"
        SKKeyName(214) = "CUST_0"
        SKKeyName(215) = "CUST_1"
        SKKeyName(216) = "CUST_2"
        SKKeyName(217) = "CUST_3"
        SKKeyName(218) = "CUST_4"
        SKKeyName(219) = "CUST_5"
        SKKeyName(220) = "CUST_6"
        SKKeyName(221) = "CUST_7"
        SKKeyName(222) = "CUST_8"
        SKKeyName(223) = "CUST_9"
        SKKeyName(224) = "CUST_10"
        SKKeyName(225) = "CUST_11"
        SKKeyName(226) = "CUST_12"
        SKKeyName(227) = "CUST_13"
        SKKeyName(228) = "CUST_14"
        SKKeyName(229) = "CUST_15"
        SKKeyName(230) = "CUST_16"
        SKKeyName(231) = "CUST_17"
        SKKeyName(232) = "CUST_18"
        SKKeyName(233) = "CUST_19"
        SKKeyName(234) = "CUST_20"
        SKKeyName(235) = "CUST_21"
        SKKeyName(236) = "CUST_22"
        SKKeyName(237) = "CUST_23"
        SKKeyName(238) = "CUST_24"
        SKKeyName(239) = "CUST_25"
        SKKeyName(240) = "CUST_26"
        SKKeyName(241) = "CUST_27"
        SKKeyName(242) = "CUST_28"
        SKKeyName(243) = "CUST_29"
        SKKeyName(244) = "CUST_30"
        SKKeyName(245) = "CUST_31"
        SKKeyName(246) = "CUST_32"
        SKKeyName(247) = "CUST_33"
        SKKeyName(248) = "CUST_34"
        SKKeyName(249) = "CUST_35"
        SKKeyName(250) = "CUST_36"
        SKKeyName(251) = "CUST_37"
        SKKeyName(252) = "CUST_38"
        SKKeyName(253) = "CUST_39"
        SKKeyName(254) = "CUST_40"
        SKKeyName(255) = "CUST_41"

    End Sub 'GenerateSKKeyName

    ''' <summary>
    ''' Fills indices 0 to 128, the whole SKFuncName array. In this class only the constructor calls
    ''' it.
    ''' </summary>
    Public Sub GenerateFuncName()

        SKFuncName(0) = "Null"
        SKFuncName(1) = "Reserved0"
        SKFuncName(2) = "Reserved1"
        SKFuncName(3) = "Reserved2"
        SKFuncName(4) = "Reserved3"
        SKFuncName(5) = "Reserved4"
        SKFuncName(6) = "Reserved5"
        SKFuncName(7) = "Reserved6"
        SKFuncName(8) = "Reserved7"
        SKFuncName(9) = "LFn"
        SKFuncName(10) = "RFn"
        SKFuncName(11) = "Backlight Cycle Inc"
        SKFuncName(12) = "Backlight Cycle Dec"
        SKFuncName(13) = "Backlight Inc"
        SKFuncName(14) = "Backlight Dec"
        SKFuncName(15) = "Backlight Toggle"
        SKFuncName(16) = "Backlight Off"
        SKFuncName(17) = "Backlight On"
        SKFuncName(18) = "SOC Cycle Inc"
        SKFuncName(19) = "SOC Cycle Dec"
        SKFuncName(20) = "SOC Inc"
        SKFuncName(21) = "SOC Dec"
        SKFuncName(22) = "Alert LED"
        SKFuncName(23) = "Delay"
        SKFuncName(24) = "GPO 0 Low"
        SKFuncName(25) = "GPO 1 Low"
        SKFuncName(26) = "GPO 2 Low"
        SKFuncName(27) = "GPO 3 Low"
        SKFuncName(28) = "GPO 4 Low"
        SKFuncName(29) = "GPO 5 Low"
        SKFuncName(30) = "GPO 6 Low"
        SKFuncName(31) = "GPO 7 Low"
        SKFuncName(32) = "GPO 0 High"
        SKFuncName(33) = "GPO 1 High"
        SKFuncName(34) = "GPO 2 High"
        SKFuncName(35) = "GPO 3 High"
        SKFuncName(36) = "GPO 4 High"
        SKFuncName(37) = "GPO 5 High"
        SKFuncName(38) = "GPO 6 High"
        SKFuncName(39) = "GPO 7 High"
        SKFuncName(40) = "GPO 0 Toggle"
        SKFuncName(41) = "GPO 1 Toggle"
        SKFuncName(42) = "GPO 2 Toggle"
        SKFuncName(43) = "GPO 3 Toggle"
        SKFuncName(44) = "GPO 4 Toggle"
        SKFuncName(45) = "GPO 5 Toggle"
        SKFuncName(46) = "GPO 6 Toggle"
        SKFuncName(47) = "GPO 7 Toggle"
        SKFuncName(48) = "KeyMs LBtn Down"
        SKFuncName(49) = "KeyMs RBtn Down"
        SKFuncName(50) = "KeyMs MBtn Down"
        SKFuncName(51) = "KeyMs 4Btn Down"
        SKFuncName(52) = "KeyMs 5Btn Down"
        SKFuncName(53) = "KeyMs X Plus Down"
        SKFuncName(54) = "KeyMs X Minus Down"
        SKFuncName(55) = "KeyMs Y Plus Down"
        SKFuncName(56) = "KeyMs Y Minus Down"
        SKFuncName(57) = "KeyMs VScroll Plus Down"
        SKFuncName(58) = "KeyMs VScroll Minus Down"
        SKFuncName(59) = "KeyMs HScroll Plus Down"
        SKFuncName(60) = "KeyMs HScroll Minus Down"
        SKFuncName(61) = "KeyMs LBtn Up"
        SKFuncName(62) = "KeyMs RBtn Up"
        SKFuncName(63) = "KeyMs MBtn Up"
        SKFuncName(64) = "KeyMs 4Btn Up"
        SKFuncName(65) = "KeyMs 5Btn Up"
        SKFuncName(66) = "KeyMs X Plus Up"
        SKFuncName(67) = "KeyMs X Minus Up"
        SKFuncName(68) = "KeyMs Y Plus Up"
        SKFuncName(69) = "KeyMs Y Minus Up"
        SKFuncName(70) = "KeyMs VScroll Plus Up"
        SKFuncName(71) = "KeyMs VScroll Minus Up"
        SKFuncName(72) = "KeyMs HScroll Plus Up"
        SKFuncName(73) = "KeyMs HScroll Minus Up"
        SKFuncName(74) = "ExtPS2 Lock"
        SKFuncName(75) = "ExtPS2 Unlock"
        SKFuncName(76) = "ExtPS2 Toggle"
        SKFuncName(77) = "ExtPS2 Ms X to HScroll"
        SKFuncName(78) = "ExtPS2 Ms Y to VScroll"
        SKFuncName(79) = "ExtPS2 Ms Single Scroll En"
        SKFuncName(80) = "ExtPS2 Ms Single Scroll Dis"
        SKFuncName(81) = "Clear Flag0"
        SKFuncName(82) = "Clear Flag1"
        SKFuncName(83) = "Clear Flag2"
        SKFuncName(84) = "Clear Flag3"
        SKFuncName(85) = "Clear Flag4"
        SKFuncName(86) = "Clear Flag5"
        SKFuncName(87) = "Clear Flag6"
        SKFuncName(88) = "Clear Flag7"
        SKFuncName(89) = "Clear Flag8"
        SKFuncName(90) = "Clear Flag9"
        SKFuncName(91) = "Clear Flag10"
        SKFuncName(92) = "Clear Flag11"
        SKFuncName(93) = "Clear Flag12"
        SKFuncName(94) = "Clear Flag13"
        SKFuncName(95) = "Clear Flag14"
        SKFuncName(96) = "Clear Flag15"
        SKFuncName(97) = "Set Flag0"
        SKFuncName(98) = "Set Flag1"
        SKFuncName(99) = "Set Flag2"
        SKFuncName(100) = "Set Flag3"
        SKFuncName(101) = "Set Flag4"
        SKFuncName(102) = "Set Flag5"
        SKFuncName(103) = "Set Flag6"
        SKFuncName(104) = "Set Flag7"
        SKFuncName(105) = "Set Flag8"
        SKFuncName(106) = "Set Flag9"
        SKFuncName(107) = "Set Flag10"
        SKFuncName(108) = "Set Flag11"
        SKFuncName(109) = "Set Flag12"
        SKFuncName(110) = "Set Flag13"
        SKFuncName(111) = "Set Flag14"
        SKFuncName(112) = "Set Flag15"
        SKFuncName(113) = "Toggle Flag0"
        SKFuncName(114) = "Toggle Flag1"
        SKFuncName(115) = "Toggle Flag2"
        SKFuncName(116) = "Toggle Flag3"
        SKFuncName(117) = "Toggle Flag4"
        SKFuncName(118) = "Toggle Flag5"
        SKFuncName(119) = "Toggle Flag6"
        SKFuncName(120) = "Toggle Flag7"
        SKFuncName(121) = "Toggle Flag8"
        SKFuncName(122) = "Toggle Flag9"
        SKFuncName(123) = "Toggle Flag10"
        SKFuncName(124) = "Toggle Flag11"
        SKFuncName(125) = "Toggle Flag12"
        SKFuncName(126) = "Toggle Flag13"
        SKFuncName(127) = "Toggle Flag14"
        SKFuncName(128) = "Toggle Flag15"

    End Sub 'GenerateFuncName

#Region "SK6417x data classes"

    ''' <summary>
    ''' Field order and sizes mirror the first 40 image bytes that Load reads and Save writes. The
    ''' arrays are created at their constant sizes, but Load replaces them with the arrays ReadBytes
    ''' returns.
    ''' </summary>
    Public Class CHeader
        Public FormatID As Byte
        Public Reserved0(conHeaderReserved0ByteNum - 1) As Byte
        Public MfrData(conMfrDataByteNum - 1) As Byte
        Public Reserved1(conHeaderReserved1ByteNum - 1) As Byte
        Public DebounceDownTime As Byte
        Public DebounceUpTime As Byte
        Public Reserved2(conHeaderReserved2ByteNum - 1) As Byte
    End Class 'Header

    ''' <summary>
    ''' Covers the 56 bytes at offsets 40 to 95. The declaration order matches the read and write
    ''' order in Load and Save byte for byte.
    ''' </summary>
    Public Class CSFuncControl
        Public LFnMode As Byte
        Public RFnMode As Byte
        Public GPOPowerOnState As Byte
        Public GPOConfig0 As Byte
        Public GPOConfig1 As Byte
        Public SCOStateNum As Byte
        Public SCOPowerOnState As Byte
        Public SCOStateTable(conSCOStateTableSize - 1) As Byte
        Public SCOGPOMask As Byte
        Public PWMPeriod As Byte
        Public PWMLevelNum As Byte
        Public PWMPowerOnLevel As Byte
        Public PWMLevelTable(conPWMLevelTableSize - 1) As Byte
        Public PWMAutoOffTimeHigh As Byte
        Public PWMAutoOffTimeMid As Byte
        Public PWMAutoOffTimeLow As Byte
        Public LEDInverted As Byte
        Public Reserved0(conSFuncControlReserved0ByteNum - 1) As Byte
        Public SuspendControl As Byte
        Public EmergencyLEDAutoOffTime As Byte
        Public Reserved1(conSFuncControlReserved1ByteNum - 1) As Byte
    End Class 'SFunc control

    ''' <summary>
    ''' One six-byte entry of the scan code table. The 256 entries fill offsets 736 to 2271, and
    ''' USBCode1 comes before USBCode0 in the image.
    ''' </summary>
    Public Class CScanCodeEntry
        Public Flag As Byte
        Public USBCode1 As Byte
        Public USBCode0 As Byte
        Public PS2Set1Code As Byte
        Public PS2Set2Code As Byte
        Public PS2Set3Code As Byte
    End Class 'CScanCodeEntry

#End Region

End Class 'CFormatAB
