''' <summary>
''' HEX値を入力するテキストボックスです。
''' </summary>
Public Class UCHexTextBox

    ''' <summary>
    ''' 値
    ''' </summary>
    Private lValue As Long

    Public Property Value As Long
        Get
            Return lValue
        End Get
        Set(ByVal Value As Long)
            ' Setting Text raises TextChanged, which already parses it; this line then stores the
            ' padded text's value, so lValue matches what is shown.
            txtInput.Text = ValueToHex(Value)
            lValue = CLng("&H" & txtInput.Text)
        End Set
    End Property

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Keeps lValue in step with each edit; on text that is not valid hex, such as "1G", the text
    ''' reverts to the last good value and the caret keeps its position.
    ''' </summary>
    Private Sub txtInput_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        Try
            ' Empty text counts as zero.
            If txtInput.TextLength = 0 Then
                lValue = 0
            Else
                lValue = CLng("&H" & txtInput.Text)
            End If
        Catch ex As Exception
            Dim selStart As Integer = txtInput.SelectionStart()
            txtInput.Text = ValueToHex(lValue)
            txtInput.SelectionStart = selStart
            txtInput.SelectionLength = 0
        End Try

    End Sub

    Private Function ValueToHex(ByVal data As Long) As String
        ' Pads to at least two digits: 10 gives "0A", while 300 gives "12C".
        Return Hex(data).PadLeft(2, "0"c)
    End Function

    Private Sub UCHexTextBox_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        txtInput.Size = Me.Size
    End Sub

    Private Sub txtInput_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.GotFocus
        ' Selecting all lets typing replace the old value.
        txtInput.SelectionStart = 0
        txtInput.SelectionLength = txtInput.TextLength
    End Sub

    Private Sub txtInput_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtInput.LostFocus
        ' Redraws the stored value, so an emptied box reads "00".
        txtInput.Text = ValueToHex(lValue)
    End Sub

End Class
