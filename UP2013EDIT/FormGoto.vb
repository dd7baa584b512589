''' <summary>
''' Prompts for a target address typed in hex, decimal or octal and hands it back to the caller. The
''' caller sets MaxAdds, OffsetMode and Language before showing the form. Load sets the captions,
''' and Shown selects the matching radio button and seeds the box with "0". Keystrokes are filtered
''' to the current base, and each edit is parsed by CalcAddress and clamped to MaxAdds. Ok and
''' Cancel only hide the form, so the caller reads Ok and Address from the same instance afterwards.
''' </summary>
Friend Class FormGoto

    Private mOk As Boolean
    Private mAddress As Long
    Private mMaxAdds As Long
    Private mOffsetMode As ModuleEdit.OffsetMode
    ''' <summary>
    ''' True while Shown fills the controls, so TextChanged skips clamping the seeded text.
    ''' </summary>
    Private mBusy As Boolean
    Private mLanguage As String

    ReadOnly Property Ok As Boolean
        Get
            Return mOk
        End Get
    End Property

    ReadOnly Property Address As Long
        Get
            Return mAddress
        End Get
    End Property

    WriteOnly Property MaxAdds As Long
        Set( value As Long )
            mMaxAdds = value
        End Set
    End Property

    WriteOnly Property OffsetMode As ModuleEdit.OffsetMode
        Set(value As ModuleEdit.OffsetMode )
            mOffsetMode = value
        End Set
    End Property

    WriteOnly Property Language As String
        Set(value As String )
            mLanguage = value
        End Set
    End Property

    ''' <summary>
    ''' Any language other than "Chinese", including an unset one, gets the English text.
    ''' </summary>
    Private Function Lang(ByVal chi As String, ByVal eng As String) As String
        If ( mLanguage = "Chinese" ) Then
            Return chi
        Else
            Return eng
        End If
    End Function


    Private Sub FormGoto_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        mBusy = True

        InitDisplay()
        TextBoxGoto.Focus()

        mBusy = False

    End Sub

    Private Sub InitDisplay()

        Select Case mOffsetMode

            Case ModuleEdit.OffsetMode.hex
                RadioButtonHex.Checked = True
            Case ModuleEdit.OffsetMode.dec
                RadioButtonDec.Checked = True
            Case ModuleEdit.OffsetMode.oct
                RadioButtonOct.Checked = True
        End Select

        TextBoxGoto.Text = "0"
        TextBoxGoto.SelectAll()

    End Sub

    ''' <summary>
    ''' Shared by all three buttons. Only the mode changes and the text stays as typed, so
    ''' CalcAddress rereads it in the new base; for example, "17" typed as octal (15) becomes 17 in
    ''' decimal.
    ''' </summary>
    Private Sub RadioButtonDec_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButtonHex.CheckedChanged, RadioButtonDec.CheckedChanged, RadioButtonOct.CheckedChanged

        If ( RadioButtonHex.Checked ) Then
            mOffsetMode = ModuleEdit.OffsetMode.hex
        ElseIf ( RadioButtonDec.Checked ) Then
            mOffsetMode = ModuleEdit.OffsetMode.dec
        ElseIf ( RadioButtonOct.Checked ) Then
            mOffsetMode = ModuleEdit.OffsetMode.oct
        End If

    End Sub


    Private Sub TextBoxGoto_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBoxGoto.KeyPress

        Select Case mOffsetMode

            Case ModuleEdit.OffsetMode.hex

                ' Lowercase hex is uppercased to match Hex() output. A KeyChar of vbNullChar drops
                ' the key, and backspace passes through.
                If ( InStr( "01234567890ABCDEFabcdef", e.KeyChar, CompareMethod.Binary) > 0 ) Then
                    e.KeyChar = UCase(e.KeyChar)
                ElseIf ( e.KeyChar <> vbBack ) Then
                    e.KeyChar = vbNullChar
                End If

            Case ModuleEdit.OffsetMode.dec
                ' In decimal and octal UCase changes nothing, since only digits pass the test.
                If ( InStr( "01234567890", e.KeyChar, CompareMethod.Binary) > 0 ) Then
                    e.KeyChar = UCase(e.KeyChar)
                ElseIf ( e.KeyChar <> vbBack ) Then
                    e.KeyChar = vbNullChar
                End If
            Case ModuleEdit.OffsetMode.oct
                If ( InStr( "01234567", e.KeyChar, CompareMethod.Binary) > 0 ) Then
                    e.KeyChar = UCase(e.KeyChar)
                ElseIf ( e.KeyChar <> vbBack ) Then
                    e.KeyChar = vbNullChar
                End If

        End Select

    End Sub

    Private Sub TextBoxGoto_TextChanged(sender As Object, e As EventArgs) Handles TextBoxGoto.TextChanged

        If ( mBusy ) Then
            Exit Sub
        End If

        ' Writing the maximum back raises TextChanged again, but the new text then equals mMaxAdds
        ' rather than exceeding it, so it stops after one pass; e.g. with MaxAdds 255 in hex,
        ' typing "1FF" (511) turns the text into "FF".
        If ( CalcAddress() > mMaxAdds ) Then
            DisplayAddress(mMaxAdds)
        End If


    End Sub

    Private Sub DisplayAddress(ByVal adds As Long)

        Select Case mOffsetMode
            Case ModuleEdit.OffsetMode.hex
                TextBoxGoto.Text = Hex(adds)
            Case ModuleEdit.OffsetMode.dec
                ' The Long is converted to its decimal text implicitly.
                TextBoxGoto.Text = adds
            Case ModuleEdit.OffsetMode.oct
                TextBoxGoto.Text = Oct(adds)
        End Select

    End Sub

    Private Function CalcAddress() As Long

        Dim res As Long
        Dim st As String

        st = TextBoxGoto.Text

        ' An empty box, such as after deleting every digit, counts as address 0.
        If ( st = "" ) Then
            Return 0
        End If
        Try
            Select Case mOffsetMode
                Case ModuleEdit.OffsetMode.dec
                    ' Assigning the string to a Long uses VB's string conversion, which reads the
                    ' &h and &o prefixes, so "FF" in hex becomes "&hFF" = 255 and "17" in octal
                    ' becomes "&o17" = 15.
                    res = st
                Case ModuleEdit.OffsetMode.hex
                    res = "&h" & st
                Case ModuleEdit.OffsetMode.oct
                    res = "&o" & st
            End Select
        Catch ex As InvalidCastException
            ' Text that does not read in the current base, such as "1F" kept after switching from
            ' hex to dec, counts as 0 too.
            Return 0
        End Try
        Return res
    End Function

    Private Sub ButtonOk_Click(sender As Object, e As EventArgs) Handles ButtonOk.Click
        mOk = True
        ' The text is parsed again here, so a base switch after the last edit yields the value
        ' read in the new base.
        mAddress = CalcAddress()
        Hide()
    End Sub

    Private Sub ButtonCancel_Click(sender As Object, e As EventArgs) Handles ButtonCancel.Click
        ' Address keeps whatever an earlier Ok stored.
        mOk = False
        Hide()
    End Sub

    ''' <summary>
    ''' Load runs before Shown, so the captions are set before the controls are filled.
    ''' </summary>
    Private Sub FormGoto_Load(sender As Object, e As EventArgs) Handles Me.Load
        InitDisp()
    End Sub


    Private Sub InitDisp()
        Me.Text = Lang("跳到指定地址", "Go to")
        LabelGoto.Text = Lang("地址(&A)", "&Address: ")
        RadioButtonOct.Text = Lang("八进制(&O)", "&Oct")
        RadioButtonDec.Text = Lang("十进制(&D)", "&Dec")
        RadioButtonHex.Text = Lang("十六进制(&H)", "&Hex")
        ButtonOk.Text = Lang("确定(&O)", "&Ok")
        ButtonCancel.Text = Lang("取消(&C)", "&Cancel")
    End Sub

End Class
