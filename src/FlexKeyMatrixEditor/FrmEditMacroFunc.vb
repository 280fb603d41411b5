''' <summary>
''' Edits one key's scan-code entry in a dialog, as a macro key, a function key or a normal key.
''' Load fills the key and function combo lists from the name tables. It then decodes the top two
''' bits of the entry's Flag (&amp;H40 function, &amp;H80 macro, anything else normal) into the
''' radio buttons, checkboxes, combos and hex fields. The radio handlers show the matching panel;
''' all three panels sit at one spot. FormClosed writes the controls back into the same entry only
''' when the dialog ends with OK, so the caller sets ScanCodeEntry before showing the form and reads
''' the result from it afterward.
''' </summary>
Public Class FrmEditMacroFunc
    ''' <summary>
    ''' Entry the dialog reads and edits in place. When it is Nothing, Load cancels and closes at
    ''' once, and FormClosed writes nothing.
    ''' </summary>
    Public ScanCodeEntry As CFormatAB.CScanCodeEntry

    Private Sub FrmEditMacroFunc_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If ScanCodeEntry Is Nothing Then Exit Sub
        ' Any result other than OK leaves the entry untouched. Each mode branch overwrites Flag
        ' and every code field, so no value from the entry's previous mode survives.
        If Me.DialogResult = Windows.Forms.DialogResult.OK Then
            If rbMacroKey.Checked = True Then
                ' &H85 has top bits &H80, which Load reads back as a macro key. Each combo's
                ' SelectedIndex is stored as the code; this works because Load adds exactly one
                ' item per name-table index.
                ScanCodeEntry.Flag = &H85
                ScanCodeEntry.USBCode1 = cboKey0.SelectedIndex
                ScanCodeEntry.USBCode0 = cboKey1.SelectedIndex
                ScanCodeEntry.PS2Set1Code = cboKey2.SelectedIndex
                ScanCodeEntry.PS2Set2Code = cboKey3.SelectedIndex
                ScanCodeEntry.PS2Set3Code = cboKey4.SelectedIndex
            End If
            If rbFunctionKey.Checked = True Then
                ScanCodeEntry.Flag = &H40
                ' USBCode1 becomes a bit mask, with the make options in bits 0-3 and the break
                ' options in bits 4-7. For example, chkMake0 and chkBreak1 checked give &H01 Or
                ' &H20 = &H21.
                ScanCodeEntry.USBCode1 = 0

                If chkMake0.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H1
                If chkMake1.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H2
                If chkMake2.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H4
                If chkMake3.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H8

                If chkBreak0.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H10
                If chkBreak1.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H20
                If chkBreak2.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H40
                If chkBreak3.Checked Then ScanCodeEntry.USBCode1 = ScanCodeEntry.USBCode1 Or &H80

                ' The four function choices are stored as name-table indices, the same way as in
                ' the macro branch.
                ScanCodeEntry.USBCode0 = cboFunc0.SelectedIndex
                ScanCodeEntry.PS2Set1Code = cboFunc1.SelectedIndex
                ScanCodeEntry.PS2Set2Code = cboFunc2.SelectedIndex
                ScanCodeEntry.PS2Set3Code = cboFunc3.SelectedIndex
            End If
            If rbNormalKey.Checked = True Then
                ' Flag starts at zero and gains one bit per checkbox: &H8 for chkPS2Set12E0, &H4
                ' for chkPS2Set12NotTypematic, &H1 for chkPS2Set12ShiftNumlock. For example, Set3
                ' E0 plus not typematic gives &HC0 Or &H4 = &HC4.
                ScanCodeEntry.Flag = 0
                ScanCodeEntry.USBCode1 = 0
                ' Set3 E0 is bit 6. It is stored with bit 7 so that the top two bits read &HC0,
                ' which Load and the key rows take for a normal key, not for a function key.
                If chkPS2Set3E0.Checked = True Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &HC0
                End If
                If chkPS2Set12E0.Checked = True Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H8
                End If
                If chkPS2Set12NotTypematic.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H4
                End If
                If chkPS2Set12ShiftNumlock.Checked Then
                    ScanCodeEntry.Flag = ScanCodeEntry.Flag Or &H1
                End If

                ' The page goes into the top two bits of USBCode1 (&H40 page 1, nothing for page
                ' 7, &H80 page C), and the high code goes into the low six bits, which Load masks
                ' with &H3F. Page C with a high value of 2 gives &H82, which Load splits back into
                ' &H80 and 2.
                If rbPage1.Checked Then
                    ScanCodeEntry.USBCode1 = &H40 Or hexUSBCodeHigh.Value
                End If
                If rbPage7.Checked Then
                    ScanCodeEntry.USBCode1 = hexUSBCodeHigh.Value
                End If
                If rbPageC.Checked Then
                    ScanCodeEntry.USBCode1 = &H80 Or hexUSBCodeHigh.Value
                End If
                ScanCodeEntry.USBCode0 = hexUSBCodeLow.Value

                ScanCodeEntry.PS2Set1Code = hexPS2Set1.Value
                ScanCodeEntry.PS2Set2Code = hexPS2Set2.Value
                ScanCodeEntry.PS2Set3Code = hexPS2Set3.Value
            End If
        End If

    End Sub

    Private Sub FrmEditMacroFunc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' All three mode panels are moved onto pnlMacro's position, so whichever panel is visible
        ' appears in the same place.
        pnlFunction.Left = pnlMacro.Left
        pnlFunction.Top = pnlMacro.Top
        pnlNormal.Left = pnlMacro.Left
        pnlNormal.Top = pnlMacro.Top
        cboKey0.BeginUpdate()
        cboKey1.BeginUpdate()
        cboKey2.BeginUpdate()
        cboKey3.BeginUpdate()
        cboKey4.BeginUpdate()
        ' A missing name still gets a placeholder item. This keeps each combo index equal to the
        ' table index that the entry stores.
        For iKey As Integer = 0 To Common.FormatABG.SKKeyName.Length - 1
            If Not Common.FormatABG.SKKeyName(iKey) Is Nothing Then
                cboKey0.Items.Add(Common.FormatABG.SKKeyName(iKey))
                cboKey1.Items.Add(Common.FormatABG.SKKeyName(iKey))
                cboKey2.Items.Add(Common.FormatABG.SKKeyName(iKey))
                cboKey3.Items.Add(Common.FormatABG.SKKeyName(iKey))
                cboKey4.Items.Add(Common.FormatABG.SKKeyName(iKey))
            Else
                cboKey0.Items.Add("SKKey" + Hex(iKey))
                cboKey1.Items.Add("SKKey" + Hex(iKey))
                cboKey2.Items.Add("SKKey" + Hex(iKey))
                cboKey3.Items.Add("SKKey" + Hex(iKey))
                cboKey4.Items.Add("SKKey" + Hex(iKey))
            End If
        Next
        ' Index 0 is the default selection, and it stays for entries of the other modes. Setting
        ' it requires the name table to hold at least one slot.
        cboKey0.SelectedIndex = 0
        cboKey1.SelectedIndex = 0
        cboKey2.SelectedIndex = 0
        cboKey3.SelectedIndex = 0
        cboKey4.SelectedIndex = 0
        cboKey0.EndUpdate()
        cboKey1.EndUpdate()
        cboKey2.EndUpdate()
        cboKey3.EndUpdate()
        cboKey4.EndUpdate()

        cboFunc0.BeginUpdate()
        cboFunc1.BeginUpdate()
        cboFunc2.BeginUpdate()
        cboFunc3.BeginUpdate()

        ' The function combos are filled the same index-preserving way, with placeholder items for
        ' missing names.
        For iFunc As Integer = 0 To Common.FormatABG.SKFuncName.Length - 1
            If Not Common.FormatABG.SKFuncName(iFunc) Is Nothing Then
                cboFunc0.Items.Add(Common.FormatABG.SKFuncName(iFunc))
                cboFunc1.Items.Add(Common.FormatABG.SKFuncName(iFunc))
                cboFunc2.Items.Add(Common.FormatABG.SKFuncName(iFunc))
                cboFunc3.Items.Add(Common.FormatABG.SKFuncName(iFunc))
            Else
                cboFunc0.Items.Add("null" + Hex(iFunc))
                cboFunc1.Items.Add("null" + Hex(iFunc))
                cboFunc2.Items.Add("null" + Hex(iFunc))
                cboFunc3.Items.Add("null" + Hex(iFunc))
            End If
        Next
        cboFunc0.SelectedIndex = 0
        cboFunc1.SelectedIndex = 0
        cboFunc2.SelectedIndex = 0
        cboFunc3.SelectedIndex = 0
        cboFunc0.EndUpdate()
        cboFunc1.EndUpdate()
        cboFunc2.EndUpdate()
        cboFunc3.EndUpdate()

        ' With no entry the dialog cancels and closes. FormClosed then returns early because
        ' ScanCodeEntry is still Nothing.
        If ScanCodeEntry Is Nothing Then
            DialogResult = Windows.Forms.DialogResult.Cancel
            Close()
        Else
            ' Only the top two Flag bits choose the mode. &HC0, which is written for a normal key
            ' with Set3 E0, falls to Case Else.
            Select Case ScanCodeEntry.Flag And &HC0
                Case &H40
                    rbFunctionKey.Checked = True
                    ' A nonzero masked bit converts to True. For example, USBCode1 = &H21 checks
                    ' only chkMake0 and chkBreak1.
                    chkMake0.Checked = (ScanCodeEntry.USBCode1 And &H1)
                    chkMake1.Checked = (ScanCodeEntry.USBCode1 And &H2)
                    chkMake2.Checked = (ScanCodeEntry.USBCode1 And &H4)
                    chkMake3.Checked = (ScanCodeEntry.USBCode1 And &H8)

                    chkBreak0.Checked = (ScanCodeEntry.USBCode1 And &H10)
                    chkBreak1.Checked = (ScanCodeEntry.USBCode1 And &H20)
                    chkBreak2.Checked = (ScanCodeEntry.USBCode1 And &H40)
                    chkBreak3.Checked = (ScanCodeEntry.USBCode1 And &H80)

                    ' Stored indices go straight into SelectedIndex, so each one must be below its
                    ' combo's item count, or the assignment throws.
                    cboFunc0.SelectedIndex = ScanCodeEntry.USBCode0
                    cboFunc1.SelectedIndex = ScanCodeEntry.PS2Set1Code
                    cboFunc2.SelectedIndex = ScanCodeEntry.PS2Set2Code
                    cboFunc3.SelectedIndex = ScanCodeEntry.PS2Set3Code
                Case &H80
                    rbMacroKey.Checked = True
                    cboKey0.SelectedIndex = ScanCodeEntry.USBCode1
                    cboKey1.SelectedIndex = ScanCodeEntry.USBCode0
                    cboKey2.SelectedIndex = ScanCodeEntry.PS2Set1Code
                    cboKey3.SelectedIndex = ScanCodeEntry.PS2Set2Code
                    cboKey4.SelectedIndex = ScanCodeEntry.PS2Set3Code
                Case Else
                    rbNormalKey.Checked = True
                    ' Bit &H40 is tested on its own here. In this branch it can only be set
                    ' together with &H80, as the &HC0 pattern.
                    If ScanCodeEntry.Flag And &H40 Then
                        chkPS2Set3E0.Checked = True
                    Else
                        chkPS2Set3E0.Checked = False
                    End If
                    If ScanCodeEntry.Flag And &H8 Then
                        chkPS2Set12E0.Checked = True
                    Else
                        chkPS2Set12E0.Checked = False
                    End If
                    If ScanCodeEntry.Flag And &H4 Then
                        chkPS2Set12NotTypematic.Checked = True
                    Else
                        chkPS2Set12NotTypematic.Checked = False
                    End If
                    If ScanCodeEntry.Flag And &H1 Then
                        chkPS2Set12ShiftNumlock.Checked = True
                    Else
                        chkPS2Set12ShiftNumlock.Checked = False
                    End If

                    ' The page comes from the top two bits of USBCode1, and the low six bits
                    ' become the high code value.
                    Select Case ScanCodeEntry.USBCode1 And &HC0
                        Case &H40
                            rbPage1.Checked = True
                        Case &H80
                            rbPageC.Checked = True
                        Case &H0
                            rbPage7.Checked = True
                    End Select
                    hexUSBCodeHigh.Value = ScanCodeEntry.USBCode1 And &H3F
                    hexUSBCodeLow.Value = ScanCodeEntry.USBCode0

                    hexPS2Set1.Value = ScanCodeEntry.PS2Set1Code
                    hexPS2Set2.Value = ScanCodeEntry.PS2Set2Code
                    hexPS2Set3.Value = ScanCodeEntry.PS2Set3Code
            End Select
        End If

        ' Setting a radio's Checked above raises its handler only when the value changes. This
        ' call makes the panels match when rbMacroKey is the checked option.
        rbMacroKey_CheckedChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Each radio handler acts only when its button becomes checked. It shows its own panel and
    ''' hides the other two; the event from the button being unchecked does nothing.
    ''' </summary>
    Private Sub rbMacroKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMacroKey.CheckedChanged
        If rbMacroKey.Checked = True Then
            pnlMacro.Visible = True
            pnlFunction.Visible = False
            pnlNormal.Visible = False
        End If
    End Sub

    Private Sub rbFunctionKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFunctionKey.CheckedChanged
        If rbFunctionKey.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = True
            pnlNormal.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' This handler shows the normal-key panel holding the flag checkboxes, page radios and hex
    ''' code fields that FormClosed reads.
    ''' </summary>
    Private Sub rbNormalKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNormalKey.CheckedChanged
        If rbNormalKey.Checked = True Then
            pnlMacro.Visible = False
            pnlFunction.Visible = False
            pnlNormal.Visible = True
        End If

    End Sub
End Class
