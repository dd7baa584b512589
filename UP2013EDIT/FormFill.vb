''' <summary>
''' Dialog that asks for a hex address range and either hex fill values or a random fill. The caller
''' sets MaxAdds and Language before showing it, then reads Ok, Fill, FillStart and FillEnd after it
''' hides. Load sets the captions and Shown sets the defaults. The three combo boxes accept only
''' hex-digit keystrokes. The TextChanged handlers keep both addresses within 0..MaxAdds, and Ok
''' gives the final order of Start and End.
''' </summary>
Friend Class FormFill
    'FormFill zum Füllen des Speichers

    Private mMaxAdds As Long
    ''' <summary>
    ''' True only after Ok was clicked; Cancel resets it, so callers can reuse one instance.
    ''' </summary>
    Private mOk As Boolean
    Private mFill As String
    Private mFillStart As Long
    Private mFillEnd As Long
    Private mLanguage As String
    ''' <summary>
    ''' Set while InitDisplay fills the boxes, so the TextChanged checks skip the half-initialised
    ''' state where End is still empty.
    ''' </summary>
    Private mBusy As Boolean

    'Public Property
    Public WriteOnly Property MaxAdds() As Long
        Set(ByVal Value As Long)
            mMaxAdds = Value
        End Set
    End Property

    Public ReadOnly Property Ok() As Boolean
        Get
            Ok = mOk
        End Get
    End Property

    Public ReadOnly Property Fill() As String
        Get
            Fill = mFill
        End Get
    End Property

    Public ReadOnly Property FillStart() As Long
        Get
            FillStart = mFillStart
        End Get
    End Property

    Public ReadOnly Property FillEnd() As Long
        Get
            FillEnd = mFillEnd
        End Get
    End Property

    Public WriteOnly Property Language() As String
        Set(ByVal Value As String)
            mLanguage = Value
        End Set
    End Property

    'Language
    Private Function Lang(ByVal chi As String, ByVal eng As String) As String
        ' Any value other than "Chinese", including an unset one, gives the English text.
        If mLanguage = "Chinese" Then
            Lang = chi 'chinese
        Else
            Lang = eng 'english
        End If
    End Function

    'FormFill Events
    Private Sub FormFill_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        mBusy = True
        InitDisplay()
        mBusy = False
    End Sub

    'InitDisplay
    Private Sub InitDisplay()
        ComboBoxStart.SelectedIndex = 0
        ComboBoxEnd.Items.Clear()
        ' End offers the highest address as its only entry, e.g. MaxAdds 65535 gives "FFFF".
        ComboBoxEnd.Items.Add(Hex(mMaxAdds))
        ComboBoxEnd.SelectedIndex = 0
        ComboBoxFill.SelectedIndex = 0
        CheckBoxRndFill.Checked = False
        ' Selects the fill text so typing replaces the default at once.
        ComboBoxFill.SelectAll()
    End Sub

    'Button "Ok"
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        mOk = True
        If CheckBoxRndFill.Checked Then
            ' The marker "Rnd" is returned instead of hex values when random fill is checked.
            mFill = "Rnd"
        Else
            mFill = ComboBoxFill.Text
        End If
        ' The "&h" prefix makes CLng read the text as hex, e.g. "1A" gives 26.
        mFillStart = CLng("&h" & ComboBoxStart.Text)
        mFillEnd = CLng("&h" & ComboBoxEnd.Text)
        ' A reversed range collapses to one address: Start 100, End 80 gives End 100.
        If mFillEnd < mFillStart Then mFillEnd = mFillStart
        ' Hidden rather than closed, so the caller can still read the results.
        Me.Hide()
    End Sub

    'ComboBoxFill KeyPress
    Private Sub ComboBoxFill_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBoxEnd.KeyPress, ComboBoxStart.KeyPress, ComboBoxFill.KeyPress
        If InStr("01234567890ABCDEFabcdef", e.KeyChar) > 0 Then
            e.KeyChar = UCase(e.KeyChar) 'uppercase and hex-numeric
        ElseIf e.KeyChar = vbBack Then 'allow backspace
        Else
            ' Any other key is replaced by a null character, so only hex digits and backspace are
            ' kept as typed input.
            e.KeyChar = ChrW(0) 'else mask char
        End If
    End Sub

    'ComboBoxStart_TextChanged
    Private Sub ComboBoxStart_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxStart.TextChanged
        If mBusy Then Exit Sub 'once only
        If ComboBoxStart.Text = "" OrElse ComboBoxStart.Text Like "*[!0-9A-Fa-f]*" Then
            ' An empty box, or pasted text that is not hex, becomes 0 so the hex conversions below
            ' always have digits to parse.
            ComboBoxStart.Text = 0
            ComboBoxStart.SelectAll()
        End If
        ' Collapses a doubled zero that can appear after the box was reset to 0.
        If ComboBoxStart.Text = "00" Then ComboBoxStart.Text = "0"
        ' Start is clamped to the highest address.
        If CLng("&h" & ComboBoxStart.Text) > mMaxAdds Then ComboBoxStart.Text = Hex(mMaxAdds)
        ' Start may not pass End, e.g. Start "300" with End "FF" becomes "FF".
        If CLng("&h" & ComboBoxStart.Text) > CLng("&h" & ComboBoxEnd.Text) Then ComboBoxStart.Text = ComboBoxEnd.Text
    End Sub

    'ComboBoxEnd TextChanged
    Private Sub ComboBoxEnd_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBoxEnd.TextChanged
        If mBusy Then Exit Sub 'once only
        If ComboBoxEnd.Text = "" OrElse ComboBoxEnd.Text Like "*[!0-9A-Fa-f]*" Then
            ComboBoxEnd.Text = 0
            ComboBoxEnd.SelectAll()
        End If
        If ComboBoxEnd.Text = "00" Then ComboBoxEnd.Text = "0"
        ' End is only pulled up to Start when it has more digits, so a short entry still being
        ' typed, such as "1" on the way to "100" with Start "20", is left alone; Ok pulls it up.
        If ComboBoxEnd.Text.Length > ComboBoxStart.Text.Length AndAlso CLng("&h" & ComboBoxEnd.Text) < CLng("&h" & ComboBoxStart.Text) Then ComboBoxEnd.Text = ComboBoxStart.Text
        ' End is clamped to the highest address after the Start check.
        If CLng("&h" & ComboBoxEnd.Text) > mMaxAdds Then ComboBoxEnd.Text = Hex(mMaxAdds)
    End Sub

    'Button "Cancel"
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Hide without results; the caller sees Ok False and ignores the other values.
        mOk = False
        Me.Hide()
    End Sub

    Private Sub ComboBoxEnd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEnd.SelectedIndexChanged
    End Sub

    'Form_Load
    Private Sub FormFill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before Shown, so the captions are in place before the defaults are set.
        Call InitDisp()
    End Sub

    'InitDisp
    Private Sub InitDisp()
        Me.Text = Lang("填充", "Fill")
        LabelStart.Text = Lang("开始地址(HEX)", "&Start address")
        LabelEnd.Text = Lang("结束地址(HEX)", "&End address")
        CheckBoxRndFill.Text = Lang("随机填充(&R)", "&Random bytes")
        LabelFill.Text = Lang("填充数据(HEX)", "&Hex-values")
        ButtonOk.Text = Lang("确定(&O)", "&Ok")
        ButtonCancel.Text = Lang("取消(&C)", "&Cancel")
    End Sub
End Class
