Imports UP2013Module
Imports UP2013OPTION

Public Class OptionTests

    ''' <summary>
    ''' One binary gigabyte, 1073741824 bytes; as a Long it keeps products such as 4 * GB from
    ''' overflowing Integer.
    ''' </summary>
    Private Const GB As Long = 1073741824

    ''' <summary>A device with 4 GB of NAND and no NOR or SRAM.</summary>
    Private Function NandDevice() As gDeviceStructure
        ' Voltages are in millivolts; SizeAllNand is 4294967296, and the NOR and SRAM sizes stay
        ' 0.
        Dim dev As New gDeviceStructure
        dev.Vcc = 3300 : dev.Vccq = 1800 : dev.Vccio = 1800 : dev.Vpp = 3300 : dev.OverCurrent = 200
        dev.PulseNand = 100 : dev.TimeOutNand = 700 : dev.TimeEraseNand = 100
        dev.SizeAllNand = 4 * GB
        Return dev
    End Function

    ''' <summary>
    ''' PulseNand here is 120, not the device's 100, and ChecksumAlgo is MD5, so the tests can tell
    ''' the given options apart from what Default restores.
    ''' </summary>
    Private Function Options(Optional ByVal oem As String = "PRO", Optional ByVal hardVer As String = "",
                             Optional ByVal mbVer As String = "") As gOptionStructure
        Dim opt As New gOptionStructure
        opt.Oem = oem : opt.HardVer = hardVer : opt.MbVer = mbVer
        opt.Vcc = 3300 : opt.VccQ = 1800 : opt.VccIO = 1800 : opt.Vpp = 3300 : opt.OverCurrent = 200
        opt.PulseNand = 120 : opt.TimeOutNand = 700 : opt.TimeEraseNand = 100 : opt.PulseSram = 100
        opt.BufferPath = "BUF" : opt.ChecksumAlgo = "MD5" : opt.LogPath = "Log"
        opt.NoneChecksumBigBuffer = 2 * GB
        opt.StartByTouched = True : opt.StartByWaitTimes = 5
        Return opt
    End Function

    ''' <summary>Two hosts; the first is the one shown.</summary>
    Private Function Stats() As gStatsStructure
        ' Two hosts let the reset tests show which host's counts are cleared; the form displays
        ' the first host's counts.
        Dim sta As New gStatsStructure
        sta.MaxSuccess = 50000 : sta.MaxFalure = 1000
        sta.Success = {120, 7} : sta.Falure = {3, 1} : sta.Times = {3600, 60}
        Return sta
    End Function

    Private Function NewOption(ByVal opt As gOptionStructure, ByVal dev As gDeviceStructure) As FormOption
        Dim form As New FormOption
        form.Opt = opt
        form.Dev = dev
        form.Sta = Stats()
        Return Shown(form)
    End Function

    <Fact>
    Public Sub OkSavesTheControlsBackIntoOptAndSta()
        Using form = NewOption(Options(), NandDevice())
            ' The form shows volts, so 3300 mV appears as 3.3, and the 2 GB limit appears as the
            ' text 2GB.
            Assert.Equal(3.3D, form.nudVcc.Value)
            Assert.Equal("2GB", form.ComboBoxNoneChecksumBigBuffer.Text)
            form.nudVcc.Value = 3.5D
            form.nudPulseNand.Value = 140
            form.ComboBoxNoneChecksumBigBuffer.Text = "4GB"
            form.nudMaxSuccess.Value = 123
            ' Ok converts back: 3.5 V is saved as 3500 mV and 4GB is saved as 4 * GB bytes.
            form.ButtonOk.PerformClick()
            Assert.True(form.Ok)
            Assert.Equal(3500, form.Opt.Vcc)
            Assert.Equal(140, form.Opt.PulseNand)
            Assert.Equal(4 * GB, form.Opt.NoneChecksumBigBuffer)
            Assert.Equal(123, form.Sta.MaxSuccess)
        End Using
        Using form = NewOption(Options(), NandDevice())
            ' With the limit's check box cleared, the saved limit is 0, meaning no limit.
            form.CheckBoxNoneChecksumBigBuffer.Checked = False
            form.ButtonOk.PerformClick()
            Assert.Equal(0L, form.Opt.NoneChecksumBigBuffer)
        End Using
    End Sub

    <Fact>
    Public Sub CancelKeepsOptAsGiven()
        Using form = NewOption(Options(), NandDevice())
            form.nudVcc.Value = 3.5D
            ' Cancel leaves Opt holding 3300 mV, the value it was given, even though a control was
            ' changed.
            form.ButtonCancel.PerformClick()
            Assert.False(form.Ok)
            Assert.Equal(3300, form.Opt.Vcc)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultRestoresTheDevicesValues()
        Dim dev = NandDevice()
        ' The device's Vcc is set to 3000 so that a 3.0 V after Default can only have come from
        ' the device.
        dev.Vcc = 3000
        Using form = NewOption(Options(), dev)
            form.ButtonDefault.PerformClick()
            ' Default takes Vcc and the NAND pulse from the device, but the buffer path under
            ' gcBasePath and the CheckSum64 type replace the options' BUF and MD5.
            Assert.Equal(3D, form.nudVcc.Value)
            Assert.Equal(100D, form.nudPulseNand.Value)
            Assert.Equal(50000D, form.nudMaxSuccess.Value)
            Assert.Equal(gcBasePath & "\BUF", form.TextBoxBufferPath.Text)
            Assert.Equal("CheckSum64", form.ComboBoxChecksum.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetAllClearsEveryHostsCounts()
        Using form = NewOption(Options(), NandDevice())
            Assert.Equal("120", form.TextBoxSuccess.Text)
            ' The reset buttons sit on the stats page, and PerformClick does nothing for a button
            ' that cannot be selected, so that page is selected first.
            form.TabControlOptions.SelectedTab = form.TabPageStats
            form.ButtonResetAll.PerformClick()
            Assert.Equal({0, 0}, form.Sta.Success)
            Assert.Equal({0, 0}, form.Sta.Falure)
            Assert.Equal({0, 0}, form.Sta.Times)
            Assert.Equal("0", form.TextBoxSuccess.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetCurrentClearsOnlyTheCurrentHostsCounts()
        Using form = NewOption(Options(), NandDevice())
            Assert.Equal("3600", form.TextBoxTimes.Text)
            form.TabControlOptions.SelectedTab = form.TabPageStats
            ' Reset clears only the first host, the one shown: 120, 3 and 3600 become 0, while the
            ' second host's 7, 1 and 60 stay.
            form.ButtonReset.PerformClick()
            Assert.Equal({0, 7}, form.Sta.Success)
            Assert.Equal({0, 1}, form.Sta.Falure)
            Assert.Equal({0, 60}, form.Sta.Times)
            Assert.Equal("0", form.TextBoxTimes.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheChangeSummaryListsOnlyWhatChanged()
        Dim form As New FormOption
        Dim dev = NandDevice()
        form.Dev = dev
        Dim old = Options(), changed = Options()
        ' Three settings change, but PulseNor is left out because this device has no NOR; 3500 mV
        ' prints as 3.50V, and the lines are joined by CRLF with no break at the end.
        changed.Vcc = 3500
        changed.PulseNor = 500
        changed.PulseNand = 140
        Assert.Equal("   VCC: 3.50V" & vbCrLf & "   Program Pulse NAND: 140nS",
                     form.GetOptInfo(changed, old, Stats(), Stats(), dev))
        Assert.Equal("", form.GetOptInfo(old, old, Stats(), Stats(), dev))
        ' With NOR present and NAND gone, a NOR change is reported, and a TimeEraseNorOnce of 20
        ' prints as 20S.
        dev.SizeAllNand = 0 : dev.SizeAllNor = GB
        form.Dev = dev
        ' changed = old copies the structure, so only TimeEraseNorOnce differs between the two.
        old.TimeEraseNorOnce = 10 : changed = old : changed.TimeEraseNorOnce = 20
        Assert.Equal("   Erase Timeout NOR: 20S", form.GetOptInfo(changed, old, Stats(), Stats(), dev))
    End Sub

    <Fact>
    Public Sub TheFullSummaryListsEverySetting()
        Dim form As New FormOption
        Dim opt = Options()
        opt.TimeEraseNorOnce = 20
        ' The full summary opens with all four voltages on one line and lists the NOR erase
        ' timeout even for this NAND-only device.
        Dim info = form.GetOptInfo(opt, Stats(), NandDevice())
        Assert.StartsWith("   Program Voltage: VCC: 3.30V, VCCQ: 1.80V, VCCIO: 1.80V, VPP: 3.30V" & vbCrLf, info)
        Assert.Contains("   Erase Timeout NOR: 20S" & vbCrLf, info)
        Assert.Contains("   Select checksum type: MD5" & vbCrLf, info)
        Assert.Contains("   Max. Success: 50000." & vbCrLf, info)
        Assert.Contains("   Current Success: 120." & vbCrLf & "   Current Failure: 3." & vbCrLf &
                        "   Elapsed Time: 3600s" & vbCrLf, info)
        ' Each entry is indented three spaces and ends in CRLF, except the log path, which comes
        ' last.
        Assert.EndsWith("   Modify the log file pathModify the log file path: Log", info)
    End Sub

    <Fact>
    Public Sub TheOemRulesHideGroupsOrRemovePages()
        ' The Oem and the hardware and board versions decide the layout: UP on a UP-828P hides the
        ' auto-plant and log-path groups, while PRO on the same hardware shows the auto-plant
        ' group.
        Using form = NewOption(Options("UP", "UP-828P", "P"), NandDevice())
            ' Controls on an unselected tab page report Visible as false, so the mass page is
            ' selected before its groups are read.
            form.TabControlOptions.SelectedTab = form.TabPageMass
            Assert.False(form.GroupBoxAutoPlant.Visible)
            Assert.False(form.GroupBoxLogPath.Visible)
        End Using
        Using form = NewOption(Options("PRO", "UP-828P", "P"), NandDevice())
            form.TabControlOptions.SelectedTab = form.TabPageMass
            Assert.True(form.GroupBoxAutoPlant.Visible)
        End Using
        ' PRGMR on a UP-818C removes the stats and mass pages, leaving two.
        Using form = NewOption(Options("PRGMR", "UP-818C", "C"), NandDevice())
            Assert.Equal(2, form.TabControlOptions.TabPages.Count)
            Assert.False(form.TabControlOptions.TabPages.ContainsKey("TabPageStats"))
            Assert.False(form.TabControlOptions.TabPages.ContainsKey("TabPageMass"))
        End Using
    End Sub

    <Fact>
    Public Sub TheDeviceSetsTheMemoryGroupsAndTheVccMaximum()
        Dim dev = NandDevice()
        Using form = NewOption(Options(), dev)
            ' Only the memory group with a nonzero device size is enabled, and its fields show the
            ' options' values, 120 rather than the device's 100.
            Assert.False(form.GroupBoxNor.Enabled)
            Assert.True(form.GroupBoxNand.Enabled)
            Assert.Equal(120D, form.nudPulseNand.Value)
            ' The Vcc maximum follows the device: 3.6 V for the 3300 mV device here, 4.5 V for the
            ' 4050 mV device below.
            Assert.Equal(3.6D, form.nudVcc.Maximum)
        End Using
        dev.SizeAllNand = 0 : dev.SizeAllNor = GB : dev.Vcc = 4050
        Dim opt = Options()
        opt.Vcc = 4000 : opt.PulseNor = 300
        Using form = NewOption(opt, dev)
            Assert.False(form.GroupBoxNand.Enabled)
            Assert.True(form.GroupBoxNor.Enabled)
            Assert.Equal(300D, form.nudPulseNor.Value)
            Assert.Equal(4.5D, form.nudVcc.Maximum)
            Assert.Equal(4D, form.nudVcc.Value)
        End Using
    End Sub

    <Fact>
    Public Sub StartByContactEnablesIgnoringPoorContacts()
        Using form = NewOption(Options(), NandDevice())
            Assert.True(form.CheckBoxStartByWait.Enabled)
            ' Starting by button disables the wait check box and its count, and starting on
            ' contact enables the check box again.
            form.RadioButtonStartByButton.Checked = True
            Assert.False(form.CheckBoxStartByWait.Enabled)
            Assert.False(form.nudStartByWait.Enabled)
            form.RadioButtonStartByTouched.Checked = True
            Assert.True(form.CheckBoxStartByWait.Enabled)
        End Using
    End Sub

End Class
