''' <summary>
''' Shows and edits one entry of the scan code table in Common.FormatABG, using the control's Tag as
''' the table index. LoadData reads the entry's Flag byte and a few entries before it, sorts the
''' entry into a KeyType, fills the matching labels and shows one of three panels that Load stacks
''' at the same position. The Edit and ExtMacro buttons open a modal editor with the entry, or with
''' up to five consecutive entries. After OK, the control reloads and raises DefinitionChanged.
''' Common.FormatABG must be set before any of this shows data; when it is Nothing, LoadData and
''' both buttons do nothing.
''' </summary>
Public Class UCFABMacroKey
    Public Enum eKeyType
        NormalKey
        MacroKey
        FunctionKey
        ExtMacroKey
        ExtMacroCont
    End Enum
    ''' <summary>
    ''' Set only by LoadData. It keeps its previous value when LoadData exits early, fails, or meets
    ''' an unknown trigger pattern.
    ''' </summary>
    Public KeyType As eKeyType

    ''' <summary>
    ''' Raised only after an editor closes with OK and LoadData has re-read the table, so handlers
    ''' see the updated display.
    ''' </summary>
    Public Event DefinitionChanged As EventHandler

    ''' <summary>
    ''' Moves the function and normal panels onto the macro panel's position so that whichever panel
    ''' is visible sits in the same place.
    ''' </summary>
    Private Sub UCFABMacroKey_Load(sender As Object, e As EventArgs) Handles Me.Load
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        LoadData()
    End Sub
    ''' <summary>
    ''' Does nothing while Tag is Nothing. Tag is used late-bound, both as text in the heading and
    ''' as a numeric table index. Any exception is caught and ignored, which can leave labels from
    ''' an earlier load partly in place.
    ''' </summary>
    Public Sub LoadData()
        If Me.Tag IsNot Nothing Then
            Dim ScanCodeEntry As CFormatAB.CScanCodeEntry
            Dim ScanCodeEntry1 As CFormatAB.CScanCodeEntry
            Try
                ' Both buttons start visible; only the continuation case below hides them.
                btnEdit.Visible = True
                btnExtMacro.Visible = True
                If Common.FormatABG Is Nothing Then
                    Exit Sub
                End If
                lblSKeyName.Text = "Key " + Me.Tag + " (" + Common.FormatABG.SKKeyName(Me.Tag) + ")"
                ScanCodeEntry = Common.FormatABG.ScanCodeTable(Me.Tag)

                ' Checks up to four earlier entries for an extended macro header (Flag top bits
                ' 10) whose low nibble is large enough to reach this slot. One back needs at least
                ' 6, two back at least 12, three back 13, four back 14. For example, a header at
                ' index 10 with nibble 12 makes 11 and 12 continuations; with nibble 6 only 11 is
                ' a continuation. A Select value below its threshold falls through to the next
                ' check.
                If (Me.Tag >= 1) Then
                    ScanCodeEntry1 = Common.FormatABG.ScanCodeTable(Me.Tag - 1)
                    If (ScanCodeEntry1.Flag And &HC0) = &H80 Then    'ExtMacro
                        Select Case (ScanCodeEntry1.Flag And &HF)
                            Case Is >= 6
                                ' A continuation entry holds only macro keys, so all five bytes,
                                ' Flag included, are named with SKKeyName. Both editor buttons are
                                ' hidden, so the entry is edited only through its header.
                                lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                                lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                                lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                                lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                                lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                                lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                                KeyType = eKeyType.ExtMacroCont
                                btnEdit.Visible = False
                                btnExtMacro.Visible = False
                                pnlFunction.Visible = False
                                pnlMacro.Visible = True
                                pnlNormal.Visible = False
                                Exit Sub
                        End Select
                    End If
                End If
                If (Me.Tag >= 2) Then
                    Dim ScanCodeEntry2 As CFormatAB.CScanCodeEntry
                    ScanCodeEntry2 = Common.FormatABG.ScanCodeTable(Me.Tag - 2)
                    If (ScanCodeEntry2.Flag And &HC0) = &H80 Then    'ExtMacro
                        Select Case (ScanCodeEntry2.Flag And &HF)
                            Case Is >= 12
                                lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                                lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                                lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                                lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                                lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                                lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                                KeyType = eKeyType.ExtMacroCont
                                btnEdit.Visible = False
                                btnExtMacro.Visible = False
                                pnlFunction.Visible = False
                                pnlMacro.Visible = True
                                pnlNormal.Visible = False
                                Exit Sub
                        End Select
                    End If
                End If
                If (Me.Tag >= 3) Then
                    Dim ScanCodeEntry3 As CFormatAB.CScanCodeEntry
                    ScanCodeEntry3 = Common.FormatABG.ScanCodeTable(Me.Tag - 3)
                    If (ScanCodeEntry3.Flag And &HC0) = &H80 Then    'ExtMacro
                        Select Case (ScanCodeEntry3.Flag And &HF)
                            Case Is >= 13
                                lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                                lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                                lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                                lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                                lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                                lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                                KeyType = eKeyType.ExtMacroCont
                                btnEdit.Visible = False
                                btnExtMacro.Visible = False
                                pnlFunction.Visible = False
                                pnlMacro.Visible = True
                                pnlNormal.Visible = False
                                Exit Sub
                        End Select
                    End If
                End If
                If (Me.Tag >= 4) Then
                    Dim ScanCodeEntry4 As CFormatAB.CScanCodeEntry
                    ScanCodeEntry4 = Common.FormatABG.ScanCodeTable(Me.Tag - 4)
                    If (ScanCodeEntry4.Flag And &HC0) = &H80 Then    'ExtMacro
                        Select Case (ScanCodeEntry4.Flag And &HF)
                            Case Is >= 14
                                lblMacro.Text = "Cont   " + Common.FormatABG.SKKeyName(ScanCodeEntry.Flag)
                                lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                                lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                                lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                                lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                                lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                                KeyType = eKeyType.ExtMacroCont
                                btnEdit.Visible = False
                                btnExtMacro.Visible = False
                                pnlFunction.Visible = False
                                pnlMacro.Visible = True
                                pnlNormal.Visible = False
                                Exit Sub
                        End Select
                    End If
                End If

                ' The top two Flag bits choose the layout: 01 is a function key, 10 is a macro,
                ' and 00 or 11 is a normal key.
                If (ScanCodeEntry.Flag And &HC0) = &H40 Then    'Function
                    KeyType = eKeyType.FunctionKey
                    ' USBCode1 is shown as raw hex, and the other four bytes are named as
                    ' functions.
                    lblControl.Text = Hex(ScanCodeEntry.USBCode1)
                    lblFunc0.Text = Common.FormatABG.SKFuncName(ScanCodeEntry.USBCode0)
                    lblFunc1.Text = Common.FormatABG.SKFuncName(ScanCodeEntry.PS2Set1Code)
                    lblFunc2.Text = Common.FormatABG.SKFuncName(ScanCodeEntry.PS2Set2Code)
                    lblFunc3.Text = Common.FormatABG.SKFuncName(ScanCodeEntry.PS2Set3Code)
                    pnlFunction.Visible = True
                    pnlMacro.Visible = False
                    pnlNormal.Visible = False
                ElseIf (ScanCodeEntry.Flag And &HC0) = &H80 Then    'ExtMacro
                    ' Flag bits 4 and 5 select the trigger: 00 is plain, 01 is @Press, 10 is
                    ' @Release, and 11 is Unknown, which leaves KeyType unchanged. A low nibble of
                    ' 5 or less is a short macro; above 5 is an extended one. For example, Flag
                    ' &H93 gives "Macro(@Press)".
                    Select Case (ScanCodeEntry.Flag And &H30)
                        Case &H0
                            If ((ScanCodeEntry.Flag And &HF) <= 5) Then
                                KeyType = eKeyType.MacroKey
                                lblMacro.Text = "Macro"
                            Else
                                KeyType = eKeyType.ExtMacroKey
                                lblMacro.Text = "ExtMacro"
                            End If
                        Case &H10
                            If ((ScanCodeEntry.Flag And &HF) <= 5) Then
                                KeyType = eKeyType.MacroKey
                                lblMacro.Text = "Macro(@Press)"
                            Else
                                KeyType = eKeyType.ExtMacroKey
                                lblMacro.Text = "ExtMacro(@Press)"
                            End If
                        Case &H20
                            If ((ScanCodeEntry.Flag And &HF) <= 5) Then
                                KeyType = eKeyType.MacroKey
                                lblMacro.Text = "Macro(@Release)"
                            Else
                                KeyType = eKeyType.ExtMacroKey
                                lblMacro.Text = "ExtMacro(@Release)"
                            End If
                        Case Else
                            lblMacro.Text = "Unknown"
                    End Select
                    'Keys
                    lblKey0.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode1)
                    lblKey1.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.USBCode0)
                    lblKey2.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set1Code)
                    lblKey3.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set2Code)
                    lblKey4.Text = Common.FormatABG.SKKeyName(ScanCodeEntry.PS2Set3Code)
                    pnlFunction.Visible = False
                    pnlMacro.Visible = True
                    pnlNormal.Visible = False
                Else    'Normal Key
                    KeyType = eKeyType.NormalKey
                    ' For a normal key, Flag is shown unchanged as hex.
                    lblNormalControl.Text = Hex(ScanCodeEntry.Flag)
                    ' The top two bits of USBCode1 pick a page prefix, and &HC0 gives an empty
                    ' prefix. The remaining 6 bits plus USBCode0, padded to two digits, form the
                    ' code. For example, USBCode1 &H40 and USBCode0 &H04 give "Pg1 - 004".
                    Select Case ScanCodeEntry.USBCode1 And &HC0
                        Case 0
                            lblUSBCode.Text = "Pg7"
                        Case &H40
                            lblUSBCode.Text = "Pg1"
                        Case &H80
                            lblUSBCode.Text = "PgC"
                        Case &HC0
                            lblUSBCode.Text = ""
                    End Select
                    lblUSBCode.Text = lblUSBCode.Text + " - " + Hex(ScanCodeEntry.USBCode1 And &H3F) + Hex(ScanCodeEntry.USBCode0).PadLeft(2, "0"c)
                    ' The integer test relies on any nonzero value converting to True. Because
                    ' this branch excludes top bits 01 and 10, bit &H40 can only be set here when
                    ' both top bits are set.
                    If (ScanCodeEntry.Flag And &H40) Then   'PS2Code E0
                        lblPS2Set3Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set3Code)
                    Else
                        lblPS2Set3Code.Text = Hex(ScanCodeEntry.PS2Set3Code)
                    End If

                    ' Bit &H8 adds the E0 prefix to both the set 1 and set 2 codes.
                    If (ScanCodeEntry.Flag And &H8) Then   'PS2Code E0
                        lblPS2Set1Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set1Code)
                        lblPS2Set2Code.Text = "E0 " + Hex(ScanCodeEntry.PS2Set2Code)
                    Else
                        lblPS2Set1Code.Text = Hex(ScanCodeEntry.PS2Set1Code)
                        lblPS2Set2Code.Text = Hex(ScanCodeEntry.PS2Set2Code)
                    End If
                    pnlFunction.Visible = False
                    pnlMacro.Visible = False
                    pnlNormal.Visible = True
                End If
            Catch ex As Exception

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Opens the short macro and function editor. An extended macro, with a low nibble above 5, is
    ''' sent to the extended editor instead. Even if that editor is cancelled, this dialog is not
    ''' shown afterwards.
    ''' </summary>
    Private Sub btnEdit_Click(sender As Object, e As EventArgs) Handles btnEdit.Click
        If Common.FormatABG Is Nothing Then Exit Sub
        Dim FrmEdit As New FrmEditMacroFunc
        FrmEdit.ScanCodeEntry = Common.FormatABG.ScanCodeTable(Me.Tag)
        If (FrmEdit.ScanCodeEntry.Flag And &HC0) = &H80 Then    'Ext Macro
            If (FrmEdit.ScanCodeEntry.Flag And &HF) > 5 Then
                ' The unused form is disposed before the redirect, so this early exit does not
                ' skip its cleanup.
                FrmEdit.Dispose()
                ' Nothing is passed as the sender and event arguments; the handler does not read
                ' them.
                btnExtMacro_Click(Nothing, Nothing)
                Exit Sub
            End If
        End If
        ' Reload and notification happen only on OK, while the form is disposed on both paths.
        If FrmEdit.ShowDialog = DialogResult.OK Then
            LoadData()
            RaiseEvent DefinitionChanged(Me, EventArgs.Empty)
        End If
        FrmEdit.Dispose()
    End Sub

    ''' <summary>
    ''' Fills editor slots 0 to 4 from consecutive entries starting at Tag, and never reads an index
    ''' above 255. For example, with Tag 253, slots 0 to 2 receive entries 253 to 255, and slots 3
    ''' and 4 are left unassigned.
    ''' </summary>
    Private Sub btnExtMacro_Click(sender As Object, e As EventArgs) Handles btnExtMacro.Click
        If Common.FormatABG Is Nothing Then Exit Sub
        Dim FrmExt As New FrmEditMacroExt
        FrmExt.ScanCodeEntry(0) = Common.FormatABG.ScanCodeTable(Me.Tag)
        If Me.Tag < 255 Then
            FrmExt.ScanCodeEntry(1) = Common.FormatABG.ScanCodeTable(Me.Tag + 1)
        End If
        If Me.Tag < 254 Then
            FrmExt.ScanCodeEntry(2) = Common.FormatABG.ScanCodeTable(Me.Tag + 2)
        End If
        If Me.Tag < 253 Then
            FrmExt.ScanCodeEntry(3) = Common.FormatABG.ScanCodeTable(Me.Tag + 3)
        End If
        If Me.Tag < 252 Then
            FrmExt.ScanCodeEntry(4) = Common.FormatABG.ScanCodeTable(Me.Tag + 4)
        End If

        If FrmExt.ShowDialog = DialogResult.OK Then
            LoadData()
            RaiseEvent DefinitionChanged(Me, EventArgs.Empty)
        End If
        FrmExt.Dispose()
    End Sub
End Class
