''' <summary>
''' Binds a combo box to one FormatABG.Matrix2 entry, indexed by the Tag as a hex number. Focus
''' entering fills the box with one item per SKKeyName slot and selects the stored code. A user
''' selection is then written back as the new code. Focus leaving reloads a one-item view through
''' LoadData, with IsInInit keeping these reloads from altering the matrix.
''' </summary>
Public Class UCFABMatrix2Key
    Dim IsInInit As Boolean
    Private Sub UCFABMatrix2Key_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub cboKey_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKey.SelectedIndexChanged
        If FormatABG Is Nothing Then Exit Sub
        If IsInInit Then Exit Sub
        If cboKey.SelectedIndex = -1 Then Exit Sub
        FormatABG.Matrix2(CInt("&H" + Me.Tag)) = cboKey.SelectedIndex
    End Sub

    Public Sub LoadData()
        If FormatABG Is Nothing Then Exit Sub
        Dim KeyCode As Integer
        IsInInit = True
        If Me.Tag IsNot Nothing Then
            KeyCode = FormatABG.Matrix2(CInt("&H" + Me.Tag))
        Else
            KeyCode = 0
        End If
        cboKey.BeginUpdate()
        cboKey.Items.Clear()
        ' SKKeyName is indexed by key code, so the stored value must lie within its bounds.
        If FormatABG.SKKeyName(KeyCode) IsNot Nothing Then
            cboKey.Items.Add(FormatABG.SKKeyName(KeyCode))
        Else
            cboKey.Items.Add("SKKey" + Hex$(KeyCode))
        End If
        cboKey.EndUpdate()
        cboKey.SelectedIndex = 0
        IsInInit = False
    End Sub
    Private Sub cboKey_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKey.Enter
        If FormatABG Is Nothing Then Exit Sub
        Dim KeyCode As Integer
        Dim I As Integer
        IsInInit = True
        If Me.Tag IsNot Nothing Then
            KeyCode = FormatABG.Matrix2(CInt("&H" + Me.Tag))
        Else
            KeyCode = 0
        End If
        cboKey.Items.Clear()
        If FormatABG.SKKeyName IsNot Nothing Then
            cboKey.BeginUpdate()
            For I = 0 To FormatABG.SKKeyName.Length - 1
                If FormatABG.SKKeyName(I) IsNot Nothing Then
                    cboKey.Items.Add(FormatABG.SKKeyName(I))
                Else
                    cboKey.Items.Add("SKKey" + Hex$(I))
                End If
            Next
            cboKey.EndUpdate()
            If Me.Tag IsNot Nothing Then
                ' Selecting the stored code marks the current key; without a Tag nothing is
                ' selected.
                cboKey.SelectedIndex = KeyCode
            End If
        End If
        IsInInit = False
    End Sub

    Private Sub cboKey_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKey.Leave
        LoadData()
    End Sub
End Class
