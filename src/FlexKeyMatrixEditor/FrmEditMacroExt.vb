''' <summary>
''' This dialog edits an extended macro in place: ScanCodeEntry(0) is the macro entry and slots 1
''' to 4 are the entries after it, which the macro covers as continuations. The caller sets the
''' slots it has before showing it.
''' </summary>
Public Class FrmEditMacroExt
    Public ScanCodeEntry(4) As CFormatAB.CScanCodeEntry

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' A slot the caller does not set (near the end of the table) edits an entry of its own.
        For iEntry As Integer = 0 To ScanCodeEntry.Length - 1
            ScanCodeEntry(iEntry) = New CFormatAB.CScanCodeEntry()
        Next

    End Sub

    ''' <summary>
    ''' Row 0 holds the macro entry's five keys, rows 1 to 4 the six keys of each continuation.
    ''' </summary>
    Private Function KeyLists() As ComboBox()()
        Return New ComboBox()() { _
            New ComboBox() {cboKey0, cboKey1, cboKey2, cboKey3, cboKey4}, _
            New ComboBox() {cboCont1Key0, cboCont1Key1, cboCont1Key2, cboCont1Key3, cboCont1Key4, cboCont1Key5}, _
            New ComboBox() {cboCont2Key0, cboCont2Key1, cboCont2Key2, cboCont2Key3, cboCont2Key4, cboCont2Key5}, _
            New ComboBox() {cboCont3Key0, cboCont3Key1, cboCont3Key2, cboCont3Key3, cboCont3Key4, cboCont3Key5}, _
            New ComboBox() {cboCont4Key0, cboCont4Key1, cboCont4Key2, cboCont4Key3, cboCont4Key4, cboCont4Key5}}
    End Function

    Private Sub FrmEditMacroExt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Lists As ComboBox()() = KeyLists()
        For iRow As Integer = 0 To Lists.Length - 1
            Dim Entry As CFormatAB.CScanCodeEntry = ScanCodeEntry(iRow)
            Dim Code() As Byte = {Entry.Flag, Entry.USBCode1, Entry.USBCode0, Entry.PS2Set1Code, Entry.PS2Set2Code, Entry.PS2Set3Code}
            ' The macro entry's Flag holds flag bits, so its keys start at the second code.
            Dim First As Integer = If(iRow = 0, 1, 0)
            For iKey As Integer = 0 To Lists(iRow).Length - 1
                Dim cboKey As ComboBox = Lists(iRow)(iKey)
                ' One item per code, as in FrmEditMacroFunc, so SelectedIndex equals the key code.
                cboKey.BeginUpdate()
                For iName As Integer = 0 To Common.FormatABG.SKKeyName.Length - 1
                    If Not Common.FormatABG.SKKeyName(iName) Is Nothing Then
                        cboKey.Items.Add(Common.FormatABG.SKKeyName(iName))
                    Else
                        cboKey.Items.Add("SKKey" + Hex(iName))
                    End If
                Next
                cboKey.EndUpdate()
                cboKey.SelectedIndex = Code(First + iKey)
            Next
        Next

        rbPlain.Checked = True
        cboContNum.SelectedIndex = 0
        ' Only an entry that already is an extended macro brings its own timing and length.
        Dim Flag As Byte = ScanCodeEntry(0).Flag
        If (Flag And &HC0) = &H80 AndAlso (Flag And &HF) > 5 Then
            If (Flag And &H30) = &H10 Then rbAtPress.Checked = True
            If (Flag And &H30) = &H20 Then rbAtRelease.Checked = True
            ' As UCFABMacroKey.LoadData reads it: 6 to 11 cover one continuation, 12 two, 13
            ' three, 14 and up four.
            cboContNum.SelectedIndex = Math.Min(Math.Max((Flag And &HF) - 11, 0), 3)
        End If
    End Sub

    Private Sub cboContNum_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboContNum.SelectedIndexChanged
        Dim Lists As ComboBox()() = KeyLists()
        For iRow As Integer = 1 To Lists.Length - 1
            For Each cboKey As ComboBox In Lists(iRow)
                cboKey.Enabled = iRow <= cboContNum.SelectedIndex + 1
            Next
        Next
    End Sub

    ''' <summary>
    ''' This writes into the caller's entries only on OK. Any other close leaves them unchanged.
    ''' </summary>
    Private Sub FrmEditMacroExt_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Me.DialogResult <> Windows.Forms.DialogResult.OK Then Exit Sub
        Dim Lists As ComboBox()() = KeyLists()
        ' Like the &H85 that FrmEditMacroFunc writes for its full five keys, the low nibble is the
        ' full length for the chosen count: 11 for one continuation, then 12, 13 and 14.
        Dim Flag As Integer = &H80 Or (11 + cboContNum.SelectedIndex)
        If rbAtPress.Checked Then Flag = Flag Or &H10
        If rbAtRelease.Checked Then Flag = Flag Or &H20
        For iRow As Integer = 0 To cboContNum.SelectedIndex + 1
            Dim Code As New List(Of Integer)
            If iRow = 0 Then Code.Add(Flag)
            For Each cboKey As ComboBox In Lists(iRow)
                Code.Add(cboKey.SelectedIndex)
            Next
            ScanCodeEntry(iRow).Flag = Code(0)
            ScanCodeEntry(iRow).USBCode1 = Code(1)
            ScanCodeEntry(iRow).USBCode0 = Code(2)
            ScanCodeEntry(iRow).PS2Set1Code = Code(3)
            ScanCodeEntry(iRow).PS2Set2Code = Code(4)
            ScanCodeEntry(iRow).PS2Set3Code = Code(5)
        Next
    End Sub
End Class
