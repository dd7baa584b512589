' Lets the user view and edit programmer options and statistics limits in a tabbed dialog, and
' builds text summaries of those settings. The caller assigns Opt, Dev and Sta before the form is
' first shown, because Load reads them to pick the icon, hide tabs or groups, set the language and
' fill the controls. OK copies the controls back into mOpt and mSta through SaveDisplay, sets Ok
' and hides the form, so the caller can then read Opt, Sta and Ok; Cancel only hides it. The two
' GetOptInfo overloads format either every setting or only those that differ between two option
' sets.
Imports System.Math
Imports UP2013Module.ModuleDLL
Public Class FormOption

    '回复主窗体类
    Public Event ReportApp(ByVal rep As String)

    '定义选项与统计
    Private mOpt As gOptionStructure
    ''' <summary>
    ''' This form only reads the device data: it supplies voltage limits, the per-memory sizes that
    ''' enable the NOR, NAND and SRAM groups, and the values DefaultDisplay restores.
    ''' </summary>
    Private mDev As gDeviceStructure
    ''' <summary>
    ''' Holds the max counts and the per-host counter arrays indexed by mStatsNow; the Reset buttons
    ''' change these arrays at once, not on OK.
    ''' </summary>
    Private mSta As gStatsStructure

    '当前主机的统计序号
    Private mStatsNow As Integer

    '属性
    Public Property Opt() As gOptionStructure
        Get
            Return mOpt
        End Get
        Set(ByVal value As gOptionStructure)
            mOpt = value
            ' The language is picked up only when Opt is assigned, so Opt must be set before Load
            ' runs InitFormLang and before either GetOptInfo overload is called.
            mLanguage = mOpt.Language
        End Set
    End Property

    Public Property Dev() As gDeviceStructure
        Get
            Return Me.mDev
        End Get
        Set(ByVal value As gDeviceStructure)
            Me.mDev = value
        End Set
    End Property


    ''' <summary>
    ''' After the dialog the caller reads this to get the max counts saved by OK and any counter
    ''' resets made with the Reset buttons.
    ''' </summary>
    Public Property Sta() As gStatsStructure
        Get
            Return Me.mSta
        End Get
        Set(ByVal value As gStatsStructure)
            Me.mSta = value
        End Set
    End Property

    '定义是否设定成功
    Private mOk As Boolean
    ''' <summary>
    ''' True only after OK has saved the controls; Cancel sets it False, and before either button it
    ''' holds the Boolean default, False.
    ''' </summary>
    Public ReadOnly Property Ok() As Boolean
        Get
            Return mOk
        End Get
    End Property


    '定义语言设定
    Private mLanguage As String

    ''' <summary>
    ''' Chooses the text by an exact, case-sensitive match on "Chinese"; any other language value
    ''' yields the English text.
    ''' </summary>
    Private Function Lang(ByVal chi As String, ByVal eng As String) As String
        If Me.mLanguage = "Chinese" Then
            Return chi
        Else
            Return eng
        End If
    End Function

    '激活
    Private Sub FormOption_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    '布局改变时
    Private Sub FormOption_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub

    '窗体加载
    Private Sub FormOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '设定软件图标
        Select Case mOpt.Oem
            ' Only the "Y" OEM gets a different icon; "PRO" and every other value share tOption.
            Case "PRO"
                Me.Icon = My.Resources.tOption
            Case "Y"
                Me.Icon = My.Resources.tOption_Y
            Case Else
                Me.Icon = My.Resources.tOption
        End Select

        Dim cOption As String
        ' The key joins hardware and motherboard versions, e.g. HardVer "UP-818C" with MbVer "C"
        ' gives "UP-818C#C", so one Select can match exact pairs.
        cOption = mOpt.HardVer + "#" + mOpt.MbVer
        ' Tab and group hiding applies only to the "UP" and "PRGMR" OEMs; other OEMs keep every
        ' page.
        Select Case mOpt.Oem
            Case "UP", "PRGMR"
                Select Case cOption
                    Case "UP-828P#P", "UP-828E#E"
                        ' For these two models the mass-production tab stays, but its
                        ' automatic-equipment and log-path groups are hidden.
                        Me.GroupBoxAutoPlant.Visible = False
                        Me.GroupBoxLogPath.Visible = False
                    Case "UP-818C#C", "UP-818E#E", "UP-818AI#E", "UP-828AI#I"
                        ' RemoveByKey matches the tab pages' Name values; removing pages shifts
                        ' the positions of the later pages, which SelectTabPages addresses by
                        ' index.
                        Me.TabControlOptions.TabPages.RemoveByKey("TabPageMass")
                        Me.TabControlOptions.TabPages.RemoveByKey("TabPageStats")
                    Case Else
                End Select
        End Select
        '初始化窗体语言
        Me.InitFormLang()
        '显示选项和统计
        Me.InitDisplay()
    End Sub

    '初始化语言
    Private Sub InitFormLang()
        ' Every caption goes through Lang, so the language depends only on Opt.Language; controls
        ' on tab pages removed in Load still exist and get their captions too.
        Me.Text = Me.Lang("设置选项", "Options")

        Me.TabPageParameters.Text = Me.Lang("参数", "Parameter")
        Me.LabelVol.Text = Me.Lang("适当改变电压、编程脉冲和超时参数, 可提高速度和性能", "Setting program voltage and pulse")
        Me.GroupBoxVol.Text = Me.Lang("编程电压", "Program Voltage")
        Me.LabelVCC.Text = Me.Lang("VCC 电压(V)", "VCC(V)")
        Me.LabelVCCQ.Text = Me.Lang("VCCQ 电压(V)", "VCCQ(V)")
        Me.LabelVCCIO.Text = Me.Lang("VCCIO 电压(V)", "VCCIO(V)")
        Me.LabelVPP.Text = Me.Lang("VPP 电压(V)", "VPP(V)")
        Me.LabelOvercurrent.Text = Me.Lang("过流保护(mA)", "Over Current(mA)")

        Me.GroupBoxAlarm.Text = Me.Lang("安全与警告", "Prompt")
        Me.CheckBoxCheckTouch.Text = Me.Lang("接触检测", "Insertion Test")
        Me.CheckBoxCheckShort.Text = Me.Lang("短路检测", "Short Test")
        Me.CheckBoxAlarm.Text = Me.Lang("警告提示", "Prompt")
        Me.CheckBoxBeep.Text = Me.Lang("喇叭提示", "Enable buzzer")

        Me.GroupBoxNand.Text = Me.Lang("编程脉冲与超时(NAND)", "Pulse Timeout(NAND)")
        Me.LabelPulseNand.Text = Me.Lang("编程脉冲(nS)", "Program Pulse(ns)")
        Me.LabelTimeoutNand.Text = Me.Lang("编程超时(uS)", "Program Timeout(us)")
        Me.LabelTimeEraseNand.Text = Me.Lang("擦除超时(S)", "Erase Timeout(s)")

        Me.GroupBoxNor.Text = Me.Lang("编程脉冲与超时(NOR)", "Pulse Timeout(NOR)")
        Me.LabelPulseNor.Text = Me.Lang("编程脉冲(nS)", "Program Pulse(ns)")
        Me.LabelTimeoutNor.Text = Me.Lang("编程超时(uS)", "Program Timeout(us)")
        Me.LabelTimeEraseNor.Text = Me.Lang("擦除超时(S)", "Erase Timeout(s)")

        Me.GroupBoxSram.Text = Me.Lang("访问脉冲", "Pulse (SRAM)")
        Me.LabelPulseSram.Text = Me.Lang("SRAM访问脉冲(nS)", "Acess Pulse(nS)")

        Me.TabPageBuffer.Text = Me.Lang("缓冲区", "Buffer")
        Me.LabelBuffer.Text = Me.Lang("设置与缓冲区有关的选项", "Setting buffer and checksum options")
        Me.GroupBoxBuffer.Text = Me.Lang("缓冲区", "Buffer")
        Me.CheckBoxClearBufferSelect.Text = Me.Lang("选择器件后清空缓冲区", "Clear buffer after select device")
        Me.CheckBoxClearBufferClose.Text = Me.Lang("关闭软件前清空缓冲区", "Clear buffer before close software")
        Me.CheckBoxCalcCheckSumAfterEdit.Text = Me.Lang("编辑缓冲区后自动计算校验码", "Edit buffer after automatically calculated checksum")
        Me.LabelBufferPath.Text = Me.Lang("更改缓冲区路径", "Changing the buffer path")
        Me.ButtonBufferPath.Text = Me.Lang("浏览(&B)", "&Browse")
        Me.GroupBoxCheckSum.Text = Me.Lang("校验码", "Checksum")
        Me.LabelCheckSumAlgo.Text = Me.Lang("选择校验码", "Select checksum type")
        Me.CheckBoxNoneChecksumBigBuffer.Text = Me.Lang("超过下面容量的文件不计算校验码", "Larger than the following size do not calculate  checksum")

        Me.TabPageStats.Text = Me.Lang("统计", "Statistics")
        Me.LabelStats.Text = Me.Lang("统计用于记录烧录的结果, 量产前必须设定", "Setting statistics options")
        Me.GroupBoxStatsInfo.Text = Me.Lang("统计信息", "Statistics Info")
        Me.GroupBoxMaxStats.Text = Me.Lang("最大计数", "Max.Count")
        Me.LabelMaxSuccess.Text = Me.Lang("最大成功", "Max.Success")
        Me.LabelMaxFalure.Text = Me.Lang("最大错误", "Max.Error")
        Me.GroupBoxCurrentStats.Text = Me.Lang("当前计数 (主机1)", "Current Count (Site #1)")
        Me.LabelSuccess.Text = Me.Lang("成功计数", "Current Success")
        Me.LabelFalure.Text = Me.Lang("错误计数", "Current Failure")
        Me.LabelTimes.Text = Me.Lang("累计耗时", "Elapsed Time")
        Me.ButtonReset.Text = Me.Lang("当前主机计数清零(&R)", "&Reset Current")
        Me.ButtonResetAll.Text = Me.Lang("全部主机计数清零(&A)", "Reset &All")

        Me.TabPageMass.Text = Me.Lang("量产", "Mass Production")
        Me.LabelMass.Text = Me.Lang("修改量产设置, 可适应各种自动机械设备", "Setting Mass Production Options")
        Me.GroupBoxStartMass.Text = Me.Lang("启动编程选项", "Mass Production Options")
        Me.RadioButtonStartByTouched.Text = Me.Lang("器件接触良好后启动编程操作", "Start operation after good contacts")
        Me.RadioButtonStartByButton.Text = Me.Lang("点击[确定]按钮或者按下主机[START]按钮后启动编程操作", "Start operation after press OK Button")
        Me.CheckBoxStartByWait.Text = Me.Lang("量产模式自动忽略接触不良", "Automatic ignore poor contacts")
        Me.LabelStartByWait.Text = Me.Lang("等待时间（秒）", "Waiting time(s)")
        Me.GroupBoxAutoPlant.Text = Me.Lang("自动设备选项", "Automatic equipment options")
        Me.RadioButtonReportToAuto.Text = Me.Lang("编程器通知自动设备", "Programmer inform automatic equipment")
        Me.RadioButtonReportFormAuto.Text = Me.Lang("自动设备通知编程器", "Automatic equipment inform programmer")
        Me.GroupBoxLogPath.Text = Me.Lang("修改日志文件路径", "Modify the log file pathModify the log file path")
        Me.ButtonLogPath.Text = Me.Lang("浏览(&B)", "&Browse")

        Me.ButtonOk.Text = Me.Lang("确定(&O)", "&Ok")
        Me.ButtonDefault.Text = Me.Lang("默认(&D)", "&Default")
        Me.ButtonCancel.Text = Me.Lang("取消(&X)", "E&xit")
    End Sub

    '显示选项和统计
    Private Sub InitDisplay()
        ' Any assignment that throws, such as a value outside a NumericUpDown's Minimum..Maximum,
        ' is skipped and that control keeps its previous value, so the remaining options still
        ' load.
        On Error Resume Next
        ' Device voltages are in thousandths of a volt; above 3600 the spin box limit becomes
        ' Vcc/900 volts, about 11% over the device voltage, e.g. 4050 gives 4.5 V. At or below
        ' 3600 the designer maximum stays.
        If mDev.Vcc > 3600 Then Me.nudVcc.Maximum = mDev.Vcc / 900       '最大450
        If mDev.Vccq > 3600 Then Me.nudVccq.Maximum = mDev.Vccq / 900    '最大450

        ' Stored options are in thousandths of a volt and the controls show volts, e.g. 3300 shows
        ' as 3.3; SaveDisplay multiplies back by 1000.
        Me.nudVcc.Value = mOpt.Vcc / 1000
        Me.nudVccq.Value = mOpt.VccQ / 1000
        Me.nudVccio.Value = mOpt.VccIO / 1000
        Me.nudVpp.Value = mOpt.Vpp / 1000
        Me.nudOverCurrent.Value = mOpt.OverCurrent

        Me.CheckBoxAlarm.Checked = mOpt.Alarm
        Me.CheckBoxCheckTouch.Checked = mOpt.CheckTouch
        Me.CheckBoxCheckShort.Checked = mOpt.CheckShort
        Me.CheckBoxBeep.Checked = mOpt.Beep

        ' NOR timing is loaded only when the device has NOR memory; otherwise the group is
        ' disabled and its controls keep their previous values, which SaveDisplay still writes
        ' back.
        If mDev.SizeAllNor = 0 Then
            GroupBoxNor.Enabled = False
        Else
            GroupBoxNor.Enabled = True
            Me.nudPulseNor.Value = mOpt.PulseNor
            Me.nudTimeoutNor.Value = mOpt.TimeOutNor
            Me.nudTimeEraseNor.Value = mOpt.TimeEraseNorOnce
        End If
        If mDev.SizeAllNand = 0 Then
            GroupBoxNand.Enabled = False
        Else
            GroupBoxNand.Enabled = True
            Me.nudPulseNand.Value = mOpt.PulseNand
            Me.nudTimeoutNand.Value = mOpt.TimeOutNand
            Me.nudTimeEraseNand.Value = mOpt.TimeEraseNand
        End If
        ' SRAM is handled differently: the group is only enabled or disabled, and the pulse below
        ' is loaded in both cases.
        If mDev.SizeAllSram = 0 Then
            GroupBoxSram.Enabled = False
        Else
            GroupBoxSram.Enabled = True
        End If
        Me.nudPulseSram.Value = mOpt.PulseSram

        Me.CheckBoxClearBufferSelect.Checked = mOpt.ClearBufferSelect
        Me.CheckBoxClearBufferClose.Checked = mOpt.ClearBufferClose
        Me.CheckBoxCalcCheckSumAfterEdit.Checked = mOpt.CalcCheckSumAfterEdit
        Me.TextBoxBufferPath.Text = mOpt.BufferPath
        ' Zero means no size limit for skipping checksums. Otherwise the byte count is divided by
        ' 2^30 with integer division, e.g. 2147483648 shows as "2GB" and 1610612736 as "1GB".
        If mOpt.NoneChecksumBigBuffer = 0 Then
            Me.CheckBoxNoneChecksumBigBuffer.Checked = False
            Me.ComboBoxNoneChecksumBigBuffer.Text = ""
        Else
            Me.CheckBoxNoneChecksumBigBuffer.Checked = True
            Me.ComboBoxNoneChecksumBigBuffer.Text = mOpt.NoneChecksumBigBuffer \ 1073741824 & "GB"
        End If
        Me.ComboBoxChecksum.Text = mOpt.ChecksumAlgo

        Me.nudMaxSuccess.Value = mSta.MaxSuccess
        Me.nudMaxFalure.Value = mSta.MaxFalure
        ' Nothing here assigns mStatsNow, so it stays 0 and the first host's counters are
        ' displayed. This matches the "Site #1" caption.
        Me.TextBoxSuccess.Text = mSta.Success(mStatsNow).ToString
        Me.TextBoxFalure.Text = mSta.Falure(mStatsNow).ToString
        Me.TextBoxTimes.Text = mSta.Times(mStatsNow).ToString
        Me.TreeViewStatsInfo.Nodes.Clear()

        ' Setting StartByTouched fires its CheckedChanged handler, which enables or disables the
        ' wait check box before its own value is loaded.
        Me.RadioButtonStartByTouched.Checked = mOpt.StartByTouched
        Me.RadioButtonStartByButton.Checked = mOpt.StartByButton
        Me.CheckBoxStartByWait.Checked = mOpt.StartByWait
        ' The wait is in seconds, the unit GetOptInfo prints for it.
        Me.nudStartByWait.Value = mOpt.StartByWaitTimes
        Me.RadioButtonReportToAuto.Checked = mOpt.ReportToAuto
        Me.TextBoxLogPath.Text = mOpt.LogPath
    End Sub

    '恢复默认设置
    Private Sub DefaultDisplay()
        ' Fills the controls only from the device's own values and fixed defaults; nothing reaches
        ' mOpt or mSta until OK runs SaveDisplay, so Cancel discards it. There is no On Error
        ' Resume Next here, so a device value outside a control's range raises an exception in the
        ' Default click.
        Me.nudVcc.Value = mDev.Vcc / 1000
        Me.nudVccq.Value = mDev.Vccq / 1000
        Me.nudVccio.Value = mDev.Vccio / 1000
        Me.nudVpp.Value = mDev.Vpp / 1000
        Me.nudOverCurrent.Value = mDev.OverCurrent

        Me.CheckBoxAlarm.Checked = True
        Me.CheckBoxCheckShort.Checked = False
        Me.CheckBoxCheckTouch.Checked = True
        Me.CheckBoxBeep.Checked = True

        ' NOR and NAND values are filled even when InitDisplay disabled their groups.
        Me.nudPulseNor.Value = mDev.PulseNor
        Me.nudTimeoutNor.Value = mDev.TimeOutNor
        Me.nudTimeEraseNor.Value = mDev.TimeEraseNorOnce

        Me.nudPulseNand.Value = mDev.PulseNand
        Me.nudTimeoutNand.Value = mDev.TimeOutNand
        Me.nudTimeEraseNand.Value = mDev.TimeEraseNand

        Me.nudPulseSram.Value = mDev.PulseSram


        Me.CheckBoxClearBufferSelect.Checked = True
        Me.CheckBoxClearBufferClose.Checked = False
        Me.CheckBoxCalcCheckSumAfterEdit.Checked = False
        ' The default buffer folder is BUF under gcBasePath; the log folder below is Log under the
        ' executable's folder.
        Me.TextBoxBufferPath.Text = gcBasePath & "\BUF"
        Me.ComboBoxChecksum.Text = "CheckSum64"
        Me.CheckBoxNoneChecksumBigBuffer.Checked = True
        ' Uses the combo format SaveDisplay parses: "2GB" saves as 2 × 2^30 bytes.
        Me.ComboBoxNoneChecksumBigBuffer.Text = "2GB"

        ' Only the max counts are reset; the current counters are left as they are.
        Me.nudMaxSuccess.Value = 50000
        Me.nudMaxFalure.Value = 1000

        Me.RadioButtonStartByTouched.Checked = True
        Me.CheckBoxStartByWait.Checked = False
        Me.RadioButtonReportToAuto.Checked = True
        Me.nudStartByWait.Value = 5

        Me.TextBoxLogPath.Text = My.Application.Info.DirectoryPath & "\Log"
    End Sub


    '设定改变
    Public Function GetOptInfo(ByVal optnew As gOptionStructure, ByVal optold As gOptionStructure, _
                        ByVal stanew As gStatsStructure, ByVal staold As gStatsStructure, ByVal dev As gDeviceStructure) As String
        ' Starts empty and appends one indented line for each field whose new value differs from
        ' the old, with units; the final vbCrLf is trimmed at the end, so if nothing changed the
        ' result is an empty string.
        GetOptInfo = ""
        '********************************************VCC,VCCQ,VPP,VCCIO*****************************************
        If optnew.Vcc <> optold.Vcc Then
            GetOptInfo += Lang("   VCC电压: ", "   VCC: ") & Format(optnew.Vcc / 1000, "0.00") & "V" + vbCrLf
        End If
        If optnew.VccQ <> optold.VccQ Then
            GetOptInfo += Lang("   VCCQ电压: ", "   VCCQ: ") & Format(optnew.VccQ / 1000, "0.00") & "V" + vbCrLf
        End If
        If optnew.VccIO <> optold.VccIO Then
            GetOptInfo += Lang("   VCCIO电压: ", "   VCCIO: ") & Format(optnew.VccIO / 1000, "0.00") & "V" + vbCrLf
        End If
        If optnew.Vpp <> optold.Vpp Then
            GetOptInfo += Lang("   VPP电压: ", "VPP: ") & Format(optnew.Vpp / 1000, "0.00") & "V" + vbCrLf
        End If
        If optnew.OverCurrent <> optold.OverCurrent Then
            ' Overcurrent is stored and printed in mA without scaling, unlike the voltages.
            GetOptInfo += Lang("   过流电流: ", "   OverCurrent: ") & optnew.OverCurrent & "mA" + vbCrLf
        End If
        '********************************************************************************************************

        '***************************************接触检测，短路检测,警告提示，喇叭提示***************************
        If optnew.CheckTouch <> optold.CheckTouch Then
            GetOptInfo += Lang("   接触检测: ", "   Insertion Test: ") & optnew.CheckTouch.ToString() & vbCrLf
        End If
        If optnew.CheckShort <> optold.CheckShort Then
            GetOptInfo += Lang("   短路检测: ", "   Short Test: ") & optnew.CheckShort.ToString() & vbCrLf
        End If
        If optnew.Alarm <> optold.Alarm Then
            GetOptInfo += Lang("   警告提示: ", "   Prompt: ") & optnew.Alarm.ToString() & vbCrLf
        End If
        If optnew.Beep <> optold.Beep Then
            GetOptInfo += Lang("   喇叭提示: ", "   Enable buzzer: ") & optnew.Beep.ToString() & vbCrLf
        End If
        '********************************************************************************************************

        '***************************************编程脉冲超时*****************************************************
        If dev.SizeAllNor > 0 Then
            If optnew.PulseNor <> optold.PulseNor Then
                GetOptInfo += Lang("   编程脉冲NOR: ", "   Program Pulse NOR: ") & optnew.PulseNor.ToString() & "nS" & vbCrLf
            End If
            If optnew.TimeOutNor <> optold.TimeOutNor Then
                GetOptInfo += Lang("   编程超时NOR: ", "   Program Timeout NOR: ") & optnew.TimeOutNor.ToString() & "uS" & vbCrLf
            End If
            If optnew.TimeEraseNorOnce <> optold.TimeEraseNorOnce Then
                GetOptInfo += Lang("   擦除超时NOR: ", "   Erase Timeout NOR: ") & optnew.TimeEraseNorOnce.ToString() & "S" & vbCrLf
            End If
        End If
        If dev.SizeAllNand > 0 Then
            If optnew.PulseNand <> optold.PulseNand Then
                GetOptInfo += Lang("   编程脉冲NAND: ", "   Program Pulse NAND: ") & optnew.PulseNand.ToString() & "nS" & vbCrLf
            End If
            If optnew.TimeOutNand <> optold.TimeOutNand Then
                GetOptInfo += Lang("   编程超时NAND: ", "   Program Timeout NAND: ") & optnew.TimeOutNand.ToString() & "uS" & vbCrLf
            End If
            If optnew.TimeEraseNand <> optold.TimeEraseNand Then
                GetOptInfo += Lang("   擦除超时NAND: ", "   Erase Timeout NAND: ") & optnew.TimeEraseNand.ToString() & "S" & vbCrLf
            End If
        End If
        If dev.SizeAllSram > 0 Then
            If optnew.PulseSram <> optold.PulseSram Then
                GetOptInfo += Lang("   SRAM访问脉冲: ", "   Acess Pulse: ") & optnew.PulseSram.ToString() & "nS" & vbCrLf
            End If
        End If
        '********************************************************************************************************

        '***************************************清空缓冲区 计算校验码 缓冲区路径 校验码类型 最大缓冲区***************
        If optnew.ClearBufferSelect <> optold.ClearBufferSelect Then
            GetOptInfo += Lang("   选择器件后清空缓冲区: ", "   Clear buffer after select device: ") & optnew.ClearBufferSelect.ToString() & vbCrLf
        End If
        If optnew.ClearBufferClose <> optold.ClearBufferClose Then
            GetOptInfo += Lang("   关闭软件前清空缓冲区: ", "   Clear buffer before close software: ") & optnew.ClearBufferClose.ToString() & vbCrLf
        End If
        If optnew.CalcCheckSumAfterEdit <> optold.CalcCheckSumAfterEdit Then
            GetOptInfo += Lang("   编辑缓冲区后自动计算校验码: ", "   Edit buffer after automatically calculated checksum: ") & optnew.CalcCheckSumAfterEdit.ToString() & vbCrLf
        End If
        If optnew.BufferPath <> optold.BufferPath Then
            GetOptInfo += Lang("   更改缓冲区路径: ", "   Changing the buffer path: ") & optnew.BufferPath.ToString() & vbCrLf
        End If
        If optnew.ChecksumAlgo <> optold.ChecksumAlgo Then
            GetOptInfo += Lang("   选择校验码(推荐用MD5, 速度快): ", "   Select checksum type: ") & optnew.ChecksumAlgo.ToString() & vbCrLf
        End If
        ' Zero is reported as None; otherwise the value is shown in whole gigabytes, e.g.
        ' 3221225472 prints as "3GB".
        If optnew.NoneChecksumBigBuffer <> optold.NoneChecksumBigBuffer Then
            GetOptInfo += Lang("   超过下面容量的文件不计算校验码: ", "   Larger than the following size do not calculate  checksum:")
            If optnew.NoneChecksumBigBuffer = 0 Then
                GetOptInfo += Lang("没有选择", "None") + vbCrLf
            Else
                GetOptInfo += (optnew.NoneChecksumBigBuffer \ 1073741824).ToString() + "GB" + vbCrLf
            End If
        End If
        '********************************************************************************************************

        '***************************************最大成功 最大错误***************************************************
        If stanew.MaxSuccess <> staold.MaxSuccess Then GetOptInfo += Lang("   最大成功: ", "   Max. Success: ") & stanew.MaxSuccess.ToString() & Lang("次", ".") + vbCrLf
        If stanew.MaxFalure <> staold.MaxFalure Then GetOptInfo += Lang("   最大错误: ", "   Max. Failure: ") & stanew.MaxFalure.ToString() & Lang("次", ".") + vbCrLf
        '********************************************************************************************************

        '***************************************器件接触后 按钮 等待 通知***************************************************
        If optnew.StartByTouched <> optold.StartByTouched Then GetOptInfo += Lang("   器件接触良好后启动编程操作: ", "   Start operation after good contacts: ") & optnew.StartByTouched.ToString() & vbCrLf
        If optnew.StartByButton <> optold.StartByButton Then GetOptInfo += Lang("   点击[确定]按钮或者按下主机[START]按钮后启动编程操作: ", "   Start operation after press OK Button") & optnew.StartByButton.ToString() & vbCrLf
        ' This line ends with ", " instead of vbCrLf so that a changed waiting time joins it; if
        ' the time did not change, the next changed field continues on the same line, and if none
        ' follows, the final trim removes this ", ".
        If optnew.StartByWait <> optold.StartByWait Then GetOptInfo += Lang("   量产模式自动忽略接触不良: ", "   Automatic ignore poor contacts: ") & optnew.StartByWait.ToString() & ", "
        If optnew.StartByWaitTimes <> optold.StartByWaitTimes Then GetOptInfo += Lang("   等待时间: ", "   Waiting time: ") & optnew.StartByWaitTimes & Lang("秒", "seconds") & vbCrLf
        If optnew.ReportToAuto <> optold.ReportToAuto Then GetOptInfo += Lang("   编程器通知自动设备: ", "   Programmer inform automatic equipment: ") & optnew.ReportToAuto.ToString() & vbCrLf
        If optnew.ReportFormAuto <> optold.ReportFormAuto Then GetOptInfo += Lang("   自动设备通知编程器: ", "   Automatic equipment inform programmer: ") & optnew.ReportFormAuto.ToString() & vbCrLf
        If optnew.LogPath <> optold.LogPath Then GetOptInfo += Lang("   修改日志文件路径: ", "   Modify the log file pathModify the log file path: ") & optnew.LogPath.ToString() & vbCrLf
        '********************************************************************************************************

        If GetOptInfo.Length > 2 Then GetOptInfo = Strings.Left(GetOptInfo, GetOptInfo.Length - 2)
        Return GetOptInfo
    End Function

    '窗体显示文本信息
    Public Function GetOptInfo(ByVal opt As gOptionStructure, ByVal sta As gStatsStructure, ByVal dev As gDeviceStructure) As String

        '显示编程电压
        GetOptInfo = Lang("   编程电压: ", "   Program Voltage: ")
        ' Lists every setting, whether or not it changed and whatever memories dev has; the
        ' running counters come from sta at this form's mStatsNow index.
        GetOptInfo += "VCC: " & Format(opt.Vcc / 1000, "0.00") & "V, "
        GetOptInfo += "VCCQ: " & Format(opt.VccQ / 1000, "0.00") & "V, "
        GetOptInfo += "VCCIO: " & Format(opt.VccIO / 1000, "0.00") & "V, "
        GetOptInfo += "VPP: " & Format(opt.Vpp / 1000, "0.00") & "V" + vbCrLf
        GetOptInfo += Lang("   过流电流: ", "   OverCurrent: ") & opt.OverCurrent & "mA" + vbCrLf

        '显示芯片检测选项
        GetOptInfo += Lang("   接触检测: ", "   Insertion Test: ") & opt.CheckTouch.ToString() & vbCrLf
        GetOptInfo += Lang("   短路检测: ", "   Short Test: ") & opt.CheckShort.ToString() & vbCrLf
        GetOptInfo += Lang("   警告提示: ", "   Prompt: ") & opt.Alarm.ToString() & vbCrLf
        GetOptInfo += Lang("   喇叭提示: ", "   Enable buzzer: ") & opt.Beep.ToString() & vbCrLf

        '显示编程状态
        GetOptInfo += Lang("   编程脉冲NOR: ", "   Program Pulse NOR: ") & opt.PulseNor.ToString() & "nS" + vbCrLf
        GetOptInfo += Lang("   编程超时NOR: ", "   Program Timeout NOR: ") & opt.TimeOutNor.ToString() & "uS" + vbCrLf
        GetOptInfo += Lang("   擦除超时NOR: ", "   Erase Timeout NOR: ") & opt.TimeEraseNorOnce.ToString() & "S" + vbCrLf
        GetOptInfo += Lang("   编程脉冲NAND: ", "   Program Pulse NAND: ") & opt.PulseNand.ToString() & "nS" + vbCrLf
        GetOptInfo += Lang("   编程超时NAND: ", "   Program Timeout NAND: ") & opt.TimeOutNand.ToString() & "uS" + vbCrLf
        GetOptInfo += Lang("   擦除超时NAND: ", "   Erase Timeout NAND: ") & opt.TimeEraseNand.ToString() & "S" + vbCrLf
        GetOptInfo += Lang("   SRAM访问脉冲: ", "   Acess Pulse: ") & opt.PulseSram.ToString() & "nS" + vbCrLf

        '显示缓冲区设置
        GetOptInfo += Lang("   选择器件后清空缓冲区: ", "   Clear buffer after select device: ") & opt.ClearBufferSelect.ToString() & vbCrLf
        GetOptInfo += Lang("   关闭软件前清空缓冲区: ", "   Clear buffer before close software: ") & opt.ClearBufferClose.ToString() & vbCrLf
        GetOptInfo += Lang("   编辑缓冲区后自动计算校验码: ", "   Edit buffer after automatically calculated checksum: ") & opt.CalcCheckSumAfterEdit.ToString() & vbCrLf
        GetOptInfo += Lang("   更改缓冲区路径: ", "   Changing the buffer path: ") & opt.BufferPath.ToString() & vbCrLf
        GetOptInfo += Lang("   选择校验码: ", "   Select checksum type: ") & opt.ChecksumAlgo.ToString() & vbCrLf
        GetOptInfo += Lang("   超过下面容量的文件不计算校验码: ", "   Larger than the following size do not calculate  checksum:")
        If opt.NoneChecksumBigBuffer = 0 Then
            GetOptInfo += Lang("没有选择", "None") + vbCrLf
        Else
            GetOptInfo += (opt.NoneChecksumBigBuffer \ 1073741824).ToString() + "GB" + vbCrLf
        End If

        '显示统计
        GetOptInfo += Lang("   最大成功: ", "   Max. Success: ") & sta.MaxSuccess.ToString() & Lang("次", ".") + vbCrLf
        GetOptInfo += Lang("   最大错误: ", "   Max. Failure: ") & sta.MaxFalure.ToString() & Lang("次", ".") + vbCrLf
        GetOptInfo += Lang("   成功计数: ", "   Current Success: ") & sta.Success(mStatsNow).ToString() & Lang("次", ".") + vbCrLf
        GetOptInfo += Lang("   错误计数: ", "   Current Failure: ") & sta.Falure(mStatsNow).ToString() & Lang("次", ".") + vbCrLf
        GetOptInfo += Lang("   累计耗时: ", "   Elapsed Time: ") & sta.Times(mStatsNow).ToString() & Lang("秒", "s") + vbCrLf

        '显示开始设定
        GetOptInfo += Lang("   器件接触良好后启动编程操作: ", "   Start operation after good contacts: ") & opt.StartByTouched.ToString() & vbCrLf
        GetOptInfo += Lang("   点击[确定]按钮或者按下主机[START]按钮后启动编程操作: ", "   Start operation after press Ok button or [START] button of programmer: ") & opt.StartByButton.ToString() & vbCrLf
        ' Ends with ", " so the waiting time stays on the same line as the wait flag.
        GetOptInfo += Lang("   量产模式自动忽略接触不良: ", "   Automatic ignore poor contacts: ") & opt.StartByWait.ToString() & ", "
        GetOptInfo += Lang("   等待时间: ", "   Waiting time: ") & opt.StartByWaitTimes.ToString() & Lang("秒", "seconds") + vbCrLf

        '显示量产 
        GetOptInfo += Lang("   编程器通知自动设备: ", "   Programmer inform automatic equipment: ") & opt.ReportToAuto.ToString() & vbCrLf
        GetOptInfo += Lang("   自动设备通知编程器: ", "   Automatic equipment inform programmer: ") & opt.ReportFormAuto.ToString() & vbCrLf
        GetOptInfo += Lang("   修改日志文件路径: ", "   Modify the log file pathModify the log file path: ") & opt.LogPath.ToString() & vbCrLf

        ' The text always has content here, so no length guard is needed before cutting the final
        ' vbCrLf.
        GetOptInfo = Strings.Left(GetOptInfo, GetOptInfo.Length - 2)
        Return GetOptInfo
    End Function

    '保存设定
    Private Sub SaveDisplay()
        ' Decimal volts become thousandths, e.g. 3.3 becomes 3300; every control is written back,
        ' including those in disabled groups and on tab pages removed at load.
        mOpt.Vcc = Me.nudVcc.Value * 1000
        mOpt.VccQ = Me.nudVccq.Value * 1000
        mOpt.VccIO = Me.nudVccio.Value * 1000
        mOpt.Vpp = Me.nudVpp.Value * 1000
        mOpt.OverCurrent = Me.nudOverCurrent.Value

        '保存警告等选择
        mOpt.Alarm = Me.CheckBoxAlarm.Checked
        mOpt.CheckTouch = Me.CheckBoxCheckTouch.Checked
        mOpt.CheckShort = Me.CheckBoxCheckShort.Checked
        mOpt.Beep = Me.CheckBoxBeep.Checked

        '保存编程脉冲和超时
        mOpt.PulseNor = Me.nudPulseNor.Value
        mOpt.TimeOutNor = Me.nudTimeoutNor.Value
        mOpt.TimeEraseNorOnce = Me.nudTimeEraseNor.Value
        mOpt.PulseNand = Me.nudPulseNand.Value
        mOpt.TimeOutNand = Me.nudTimeoutNand.Value
        mOpt.TimeEraseNand = Me.nudTimeEraseNand.Value
        mOpt.PulseSram = Me.nudPulseSram.Value

        '保存缓冲区设定
        mOpt.ClearBufferSelect = Me.CheckBoxClearBufferSelect.Checked
        mOpt.ClearBufferClose = Me.CheckBoxClearBufferClose.Checked
        mOpt.CalcCheckSumAfterEdit = Me.CheckBoxCalcCheckSumAfterEdit.Checked
        mOpt.BufferPath = Me.TextBoxBufferPath.Text
        ' Unchecked saves 0. Checked parses the combo text with Val after removing "GB" and
        ' multiplies by &H40000000 (2^30): "2GB" gives 2147483648, "1.5GB" gives 1610612736, and
        ' text with no leading number gives 0, which InitDisplay later shows as unchecked.
        If Me.CheckBoxNoneChecksumBigBuffer.Checked = False Then
            mOpt.NoneChecksumBigBuffer = 0
        Else
            mOpt.NoneChecksumBigBuffer = Val(Replace(Me.ComboBoxNoneChecksumBigBuffer.Text, "GB", "")) * &H40000000
        End If
        mOpt.ChecksumAlgo = Me.ComboBoxChecksum.Text

        '保存统计
        mSta.MaxSuccess = Me.nudMaxSuccess.Value
        mSta.MaxFalure = Me.nudMaxFalure.Value

        '保存量产
        mOpt.StartByTouched = Me.RadioButtonStartByTouched.Checked
        mOpt.StartByButton = Me.RadioButtonStartByButton.Checked
        mOpt.StartByWait = Me.CheckBoxStartByWait.Checked
        mOpt.StartByWaitTimes = Me.nudStartByWait.Value
        mOpt.ReportToAuto = Me.RadioButtonReportToAuto.Checked
        mOpt.ReportFormAuto = Me.RadioButtonReportFormAuto.Checked
        mOpt.LogPath = TextBoxLogPath.Text

    End Sub



    '选择标签页
    Private Sub SelectTabPages()
        ' Picks the starting tab by position from OperType: "App" opens the fifth page, "Stats"
        ' the third, anything else the first. Positions count only the pages left after Load.
        Select Case mOpt.OperType
            Case "App"
                Me.TabControlOptions.SelectedIndex = 4
            Case "Stats"
                '显示统计
                Me.TabControlOptions.SelectedIndex = 2
            Case Else
                Me.TabControlOptions.SelectedIndex = 0
        End Select

    End Sub

    '按钮<确定>
    Private Sub ButtonOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonOk.Click
        ' Controls are copied into mOpt and mSta before Ok is set, so a caller that sees Ok True
        ' reads the edited values. Hide, unlike Close, keeps this instance and its fields for the
        ' caller; Load and Shown run only once per instance, so showing it again does not refresh
        ' the controls.
        Call SaveDisplay()
        mOk = True
        Me.Hide()
    End Sub

    '按钮<取消>
    Private Sub ButtonCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCancel.Click
        ' Leaves mOpt and the max counts as they were, but counter resets already made with the
        ' Reset buttons remain in mSta.
        mOk = False
        Me.Hide()
    End Sub

    '按钮<默认>
    Private Sub ButtonDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDefault.Click
        Call DefaultDisplay()
    End Sub


    '窗体显示
    Private Sub FormOption_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        '选择不同标签
        Call SelectTabPages()
    End Sub


    '标签改变
    Private Sub TabControlOptions_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControlOptions.SelectedIndexChanged

    End Sub

    '清除所有统计
    Private Sub ButtonResetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetAll.Click
        ' Clears every host slot up to Success's upper bound, so Falure and Times must have at
        ' least as many entries; the text boxes show 0 because the displayed host is one of those
        ' slots.
        For k As Integer = 0 To UBound(mSta.Success)
            mSta.Success(k) = 0
            mSta.Falure(k) = 0
            mSta.Times(k) = 0
        Next k
        Me.TextBoxSuccess.Text = "0"
        Me.TextBoxFalure.Text = "0"
        Me.TextBoxTimes.Text = "0"
    End Sub

    '清除当前主机统计
    Private Sub ButtonReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonReset.Click
        ' Like Reset All, this writes mSta directly, for the current host only.
        mSta.Success(mStatsNow) = 0
        mSta.Falure(mStatsNow) = 0
        mSta.Times(mStatsNow) = 0
        ' The boxes show the counters at mStatsNow, so 0 matches the slot just cleared.
        Me.TextBoxSuccess.Text = "0"
        Me.TextBoxFalure.Text = "0"
        Me.TextBoxTimes.Text = "0"
    End Sub

    '量产日志路径
    Private Sub ButtonLogPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonLogPath.Click
        '保存日志路径
        Dim bFolder As New FolderBrowserDialog()
        ' A new dialog starts with no selection, so SelectedPath stays empty on Cancel and the
        ' text box keeps its path.
        bFolder.ShowDialog()
        If bFolder.SelectedPath <> "" Then TextBoxLogPath.Text = bFolder.SelectedPath
    End Sub

    '设置缓冲区路径
    Private Sub ButtonBufferPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBufferPath.Click
        ' Reset clears the previous selection and settings before each browse; only an OK result
        ' changes the buffer path.
        FolderBrowserDialog1.Reset()
        If FolderBrowserDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            TextBoxBufferPath.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    '喇叭提示
    Private Sub CheckBoxBeep_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxBeep.CheckedChanged

    End Sub


    Private Sub CheckBoxCheckTouch_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxCheckTouch.CheckedChanged

    End Sub

    Private Sub RadioButtonStartByTouched_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonStartByTouched.CheckedChanged
        ' The wait option applies only to start-on-contact mode, so choosing button start disables
        ' the check box, which fires the EnabledChanged handler below.
        CheckBoxStartByWait.Enabled = RadioButtonStartByTouched.Checked
    End Sub

    Private Sub CheckBoxStartByWait_EnabledChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStartByWait.EnabledChanged
        ' The wait seconds can be edited only while the check box is both enabled and checked.
        nudStartByWait.Enabled = CheckBoxStartByWait.Enabled And CheckBoxStartByWait.Checked
    End Sub

    Private Sub CheckBoxStartByWait_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxStartByWait.CheckedChanged
        ' Follows Checked alone; the enabled state is checked again whenever the check box's
        ' Enabled changes.
        nudStartByWait.Enabled = CheckBoxStartByWait.Checked
    End Sub

    Private Sub RadioButtonStartByButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonStartByButton.CheckedChanged

    End Sub
End Class
