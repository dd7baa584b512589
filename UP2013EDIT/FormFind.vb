''' <summary>
''' A find dialog that turns the user's entry into a byte pattern, either by parsing it as hex pairs
''' or by encoding it as text in the current culture's ANSI code page. Pressing Enter or clicking Ok
''' runs DoOk, which stores the bytes, the direction and a success flag, then hides the form rather
''' than closing it, so the caller can still read Ok, Find and FindDown. Language should be set
''' before the form loads, because InitDisp picks the captions on Load.
''' </summary>
Friend Class FormFind
    Private mOk As Boolean
    Private mFind() As Byte
    Private mLanguage As String
    Property FindDown As Boolean

    ReadOnly Property Ok() As Boolean
        Get
            Ok = mOk
        End Get
    End Property

    ReadOnly Property Find() As Byte()
        Get
            Find = mFind
        End Get
    End Property

    WriteOnly Property Language() As String
        Set(ByVal Value As String)
            mLanguage = Value
        End Set
    End Property

    ''' <summary>
    ''' Chinese captions are chosen only when mLanguage is exactly "Chinese"; any other value, or
    ''' none, gives English.
    ''' </summary>
    Private Function Lang(ByVal chi As String, ByVal eng As String) As String
        If mLanguage = "Chinese" Then
            Lang = chi
        Else
            Lang = eng
        End If
    End Function

    Private Sub FormFind_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        TextBoxSearch.Text = "00"
        TextBoxSearch.SelectAll()
        TextBoxSearch.Focus()
    End Sub

    Private Sub TextBoxSearch_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxSearch.KeyPress
        ' DoOk runs before the hex filter, so in hex mode the carriage return is then dropped like
        ' any other non-hex key.
        If e.KeyChar = vbCr Then
            DoOk()
        End If
        If RadioButtonHex.Checked Then
            ' In hex mode only hex digits and backspace get through, and letters are
            ' uppercased.
            If InStr("01234567890ABCDEFabcdef", e.KeyChar) > 0 Then
                e.KeyChar = UCase(e.KeyChar)
            Else
                If e.KeyChar <> vbBack Then
                    e.KeyChar = vbNullChar
                End If
            End If
        End If
    End Sub

    Private Sub TextBoxSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxSearch.TextChanged

    End Sub

    Private Sub DoOk()
        Dim sSrch As String
        Dim iLen As Integer
        Dim i As Integer

        sSrch = TextBoxSearch.Text
        ' The direction is stored even when the search text turns out empty.
        FindDown = CheckBoxDown.Checked
        ' Text that is not hex, typed in text mode or pasted, counts as empty in hex mode.
        If RadioButtonHex.Checked AndAlso sSrch Like "*[!0-9A-Fa-f]*" Then sSrch = ""
        If sSrch <> "" Then
            iLen = sSrch.Length
            If RadioButtonHex.Checked Then
                ' An odd-length hex string gets a leading zero, so "ABC" becomes "0ABC" and yields
                ' bytes 0A and BC.
                If (iLen And &H1) = &H1 Then
                    sSrch = "0" & sSrch
                    iLen += 1
                End If
                ReDim mFind(iLen \ 2 - 1)
                ' i takes the values 1, 3, 5 and so on, so i \ 2 fills indices 0, 1, 2 with each
                ' two-character pair.
                For i = 1 To iLen Step 2
                    mFind(i \ 2) = CByte("&h" & Mid(sSrch, i, 2))
                Next
            Else
                ' Each character gives its bytes in the culture's ANSI code page, two for a
                ' double-byte character such as Chinese text.
                mFind = System.Text.Encoding.GetEncoding(System.Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage).GetBytes(sSrch)
            End If
            mOk = True
        Else
            ' mFind keeps the previous pattern here, so callers must check Ok before using Find.
            mOk = False
        End If
        Me.Hide()
    End Sub

    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        DoOk()
    End Sub

    Private Sub FormFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Call InitDisp()
    End Sub

    Private Sub InitDisp()
        Me.Text = Lang("查找", "Find")
        LabelSearch.Text = Lang("查找数据", "&Search for:")
        RadioButtonHex.Text = Lang("十六进制(&H)", "&Hex-values")
        RadioButtonStr.Text = Lang("字符串(&S)", "&Text-string")
        CheckBoxDown.Text = Lang("往后找", "Forward")
        ButtonOk.Text = Lang("确定(&O)", "&Ok")
        ButtonCancel.Text = Lang("取消(&C)", "&Cancel")
    End Sub

End Class
