Imports UP2013EDIT

Public Class FillTests

    ''' <summary>
    ''' Every fill test starts from a 65535 address ceiling and an already shown form, so the form's
    ''' own setup has filled in the boxes.
    ''' </summary>
    Private Function NewFill() As FormFill
        Dim fill As New FormFill
        fill.MaxAdds = &HFFFF
        Return Shown(fill)
    End Function

    <Fact>
    Public Sub OkHandsBackTheValueAndTheHexRange()
        Using fill = NewFill()
            Assert.Equal("FFFF", fill.ComboBoxEnd.Text)
            ' Both boxes are read as hex: 10 becomes 16 and FFFF becomes 65535.
            fill.ComboBoxStart.Text = "10"
            fill.ComboBoxFill.Text = "A5"
            fill.ButtonOk.PerformClick()
            Assert.True(fill.Ok)
            Assert.Equal("A5", fill.Fill)
            Assert.Equal(16L, fill.FillStart)
            Assert.Equal(65535L, fill.FillEnd)
            Assert.False(fill.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RandomBytesGiveRndAndCancelGivesNotOk()
        Using fill = NewFill()
            fill.CheckBoxRndFill.Checked = True
            fill.ButtonOk.PerformClick()
            ' A random fill is handed back as the word Rnd instead of a byte.
            Assert.Equal("Rnd", fill.Fill)
        End Using
        Using fill = NewFill()
            fill.ButtonCancel.PerformClick()
            Assert.False(fill.Ok)
        End Using
    End Sub

    <Fact>
    Public Sub StartIsKeptAtOrBelowEndAndEndAtOrBelowMaxAdds()
        ' Setting Text runs the boxes' change handling at once, so each assert sees the corrected
        ' value.
        Using fill = NewFill()
            fill.ComboBoxEnd.Text = "100"
            ' The end is hex 100, which is 256, so a start of hex 200, which is 512, is pulled
            ' back to 100.
            fill.ComboBoxStart.Text = "200"
            Assert.Equal("100", fill.ComboBoxStart.Text)
            ' Hex 10000 is 65536, one past MaxAdds, so the end is capped at FFFF.
            fill.ComboBoxEnd.Text = "10000"
            Assert.Equal("FFFF", fill.ComboBoxEnd.Text)
            ' An empty start, like one that is not hex, becomes 0.
            fill.ComboBoxStart.Text = ""
            Assert.Equal("0", fill.ComboBoxStart.Text)
            fill.ComboBoxStart.Text = "xyz"
            Assert.Equal("0", fill.ComboBoxStart.Text)
            fill.ComboBoxStart.Text = "100"
            ' An end of hex 20, which is 32, lies below the start of 256, and Ok hands back 256 as
            ' the end.
            fill.ComboBoxEnd.Text = "20"
            fill.ButtonOk.PerformClick()
            Assert.Equal(256L, fill.FillEnd)
        End Using
    End Sub

    <Fact>
    Public Sub KeysAreHexDigitsUppercasedOrBackspace()
        ' Press gives back what the key handlers let through: lowercase hex digits come back
        ' uppercased, backspace passes, and any other key comes back as character 0, which drops
        ' it.
        Using fill = NewFill()
            Assert.Equal("A"c, Press(fill.ComboBoxFill, "a"c))
            Assert.Equal("7"c, Press(fill.ComboBoxStart, "7"c))
            Assert.Equal(ChrW(8), Press(fill.ComboBoxEnd, ChrW(8)))
            Assert.Equal(ChrW(0), Press(fill.ComboBoxFill, "g"c))
            Assert.Equal(ChrW(0), Press(fill.ComboBoxFill, " "c))
        End Using
    End Sub

End Class

Public Class FindTests

    ''' <summary>Enters text in the dialog, in hex or text mode, and presses Ok.</summary>
    Private Function Search(ByVal text As String, ByVal hex As Boolean) As FormFind
        ' The form opens in hex mode and the string radio button switches it to text; setting Text
        ' directly skips the key filter.
        Dim find As FormFind = Shown(New FormFind)
        find.RadioButtonStr.Checked = Not hex
        find.TextBoxSearch.Text = text
        find.ButtonOk.PerformClick()
        Return find
    End Function

    <Fact>
    Public Sub OkHandsBackTheHexBytesAndTheDirection()
        Using find As FormFind = Shown(New FormFind)
            Assert.Equal("00", find.TextBoxSearch.Text)
            find.TextBoxSearch.Text = "0ABC"
            find.CheckBoxDown.Checked = True
            find.ButtonOk.PerformClick()
            Assert.True(find.Ok)
            ' Hex digits are read in pairs, each pair one byte, so 0ABC gives 0A and BC.
            Assert.Equal(New Byte() {&HA, &HBC}, find.Find)
            Assert.True(find.FindDown)
        End Using
    End Sub

    <Fact>
    Public Sub OddHexGetsALeadingZeroTextGivesCodesEmptyIsNotOk()
        ' An odd count of digits gets a leading zero, so ABC reads as 0ABC; left unchecked,
        ' FindDown is false.
        Using find = Search("ABC", True)
            Assert.Equal(New Byte() {&HA, &HBC}, find.Find)
            Assert.False(find.FindDown)
        End Using
        Using find = Search("Az", False)
            ' Text mode gives the characters' codes: A is 65 and z is 122.
            Assert.Equal(New Byte() {65, 122}, find.Find)
        End Using
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        ' The expected bytes for this case are tied to the zh-CN culture, so the thread is
        ' switched to it and switched back afterwards.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("zh-CN")
        Using find = Search("中A", False)
            Assert.Equal(New Byte() {&HD6, &HD0, 65}, find.Find)
        End Using
        Threading.Thread.CurrentThread.CurrentCulture = culture
        ' An empty search, and letters that are not hex in hex mode, both leave Ok false.
        Using find = Search("", True)
            Assert.False(find.Ok)
        End Using
        Using find = Search("hello", True)
            Assert.False(find.Ok)
        End Using
    End Sub

    <Fact>
    Public Sub HexModeTakesOnlyHexDigitsTextModeTakesAll()
        Using find As FormFind = Shown(New FormFind)
            ' In hex mode a lowercase hex digit comes back uppercased and any other letter is
            ' dropped as character 0; in text mode the same x passes unchanged.
            Assert.Equal("C"c, Press(find.TextBoxSearch, "c"c))
            Assert.Equal(ChrW(0), Press(find.TextBoxSearch, "x"c))
            find.RadioButtonStr.Checked = True
            Assert.Equal("x"c, Press(find.TextBoxSearch, "x"c))
        End Using
    End Sub

End Class

Public Class GotoTests

    ''' <summary>
    ''' The mode is set before the form is shown, and the shown form has the matching radio button
    ''' checked.
    ''' </summary>
    Private Function NewGoto(ByVal mode As ModuleEdit.OffsetMode) As FormGoto
        Dim jump As New FormGoto
        jump.MaxAdds = &HFFFF
        jump.OffsetMode = mode
        Return Shown(jump)
    End Function

    <Fact>
    Public Sub OkHandsBackTheHexAddress()
        Using jump = NewGoto(ModuleEdit.OffsetMode.hex)
            Assert.True(jump.RadioButtonHex.Checked)
            Assert.Equal("0", jump.TextBoxGoto.Text)
            jump.TextBoxGoto.Text = "1F"
            jump.ButtonOk.PerformClick()
            Assert.True(jump.Ok)
            Assert.Equal(31L, jump.Address)
        End Using
    End Sub

    <Fact>
    Public Sub TheAddressIsReadAndCappedInTheChosenBase()
        Using jump = NewGoto(ModuleEdit.OffsetMode.dec)
            Assert.True(jump.RadioButtonDec.Checked)
            ' In decimal the cap is 65535, so 70000 is cut down to it.
            jump.TextBoxGoto.Text = "70000"
            Assert.Equal("65535", jump.TextBoxGoto.Text)
            jump.TextBoxGoto.Text = "100"
            jump.ButtonOk.PerformClick()
            Assert.Equal(100L, jump.Address)
        End Using
        Using jump = NewGoto(ModuleEdit.OffsetMode.oct)
            Assert.True(jump.RadioButtonOct.Checked)
            ' Octal 200000 is 65536, one past the cap, so the box shows 177777, which is 65535;
            ' octal 17 is 15.
            jump.TextBoxGoto.Text = "200000"
            Assert.Equal("177777", jump.TextBoxGoto.Text)
            jump.TextBoxGoto.Text = "17"
            jump.ButtonOk.PerformClick()
            Assert.Equal(15L, jump.Address)
        End Using
        Using jump = NewGoto(ModuleEdit.OffsetMode.hex)
            jump.TextBoxGoto.Text = "10000"
            Assert.Equal("FFFF", jump.TextBoxGoto.Text)
            ' The box is emptied after the switch to decimal, then Cancel is pressed: Ok is false
            ' and Address stays 0.
            jump.RadioButtonDec.Checked = True
            jump.TextBoxGoto.Text = ""
            jump.ButtonCancel.PerformClick()
            Assert.False(jump.Ok)
            Assert.Equal(0L, jump.Address)
        End Using
        Using jump = NewGoto(ModuleEdit.OffsetMode.hex)
            jump.TextBoxGoto.Text = "1F"
            jump.RadioButtonOct.Checked = True
            ' Text set directly skips the key filter, so 1F7 holds a digit that octal lacks, and
            ' Ok then hands back Address 0.
            jump.TextBoxGoto.Text = "1F7"
            jump.ButtonOk.PerformClick()
            Assert.Equal(0L, jump.Address)
        End Using
    End Sub

    <Fact>
    Public Sub KeysOutsideTheBaseAreDropped()
        Using jump = NewGoto(ModuleEdit.OffsetMode.hex)
            ' The keys that pass follow the chosen base: hex takes f and uppercases it, decimal
            ' takes 9 but not A, octal drops 8, and backspace passes in every base.
            Assert.Equal("F"c, Press(jump.TextBoxGoto, "f"c))
            Assert.Equal(ChrW(0), Press(jump.TextBoxGoto, "g"c))
            jump.RadioButtonDec.Checked = True
            Assert.Equal("9"c, Press(jump.TextBoxGoto, "9"c))
            Assert.Equal(ChrW(0), Press(jump.TextBoxGoto, "A"c))
            jump.RadioButtonOct.Checked = True
            Assert.Equal(ChrW(0), Press(jump.TextBoxGoto, "8"c))
            Assert.Equal(ChrW(8), Press(jump.TextBoxGoto, ChrW(8)))
        End Using
    End Sub

End Class

Public Class LanguageTests

    <Fact>
    Public Sub ChineseGivesChineseCaptionsAnyOtherValueEnglish()
        ' Chinese gives Chinese captions in all three edit dialogs.
        Dim fill As New FormFill, find As New FormFind, jump As New FormGoto
        fill.Language = "Chinese"
        find.Language = "Chinese"
        jump.Language = "Chinese"
        Assert.Equal("填充", Shown(fill).Text)
        Assert.Equal("查找", Shown(find).Text)
        Assert.Equal("跳到指定地址", Shown(jump).Text)
        fill.Dispose() : find.Dispose() : jump.Dispose()
        ' The options dialog gets its language through Opt.Language.
        Dim opt As New UP2013Module.gOptionStructure
        opt.Language = "Chinese"
        Using options As New UP2013OPTION.FormOption
            options.Opt = opt
            Assert.Equal("设置选项", Shown(options).Text)
        End Using
        ' German gives English captions, and so does the empty Language that the find and goto
        ' forms keep here.
        fill = New FormFill : find = New FormFind : jump = New FormGoto
        fill.Language = "German"
        Assert.Equal("Fill", Shown(fill).Text)
        Assert.Equal("Find", Shown(find).Text)
        Assert.Equal("Go to", Shown(jump).Text)
        fill.Dispose() : find.Dispose() : jump.Dispose()
    End Sub

End Class
