<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOption
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode82 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("最大计数")
        Dim TreeNode83 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("当前计算")
        Dim TreeNode84 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("最大错误")
        Dim TreeNode85 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("当前错误")
        Dim TreeNode86 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("累计计数")
        Dim TreeNode87 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("设定")
        Dim TreeNode81 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("主机1统计", New System.Windows.Forms.TreeNode() {TreeNode82, TreeNode83, TreeNode84, TreeNode85, TreeNode86, TreeNode87})
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOption))
        Me.TabPageMass = New System.Windows.Forms.TabPage
        Me.GroupBoxLogPath = New System.Windows.Forms.GroupBox
        Me.ButtonLogPath = New System.Windows.Forms.Button
        Me.TextBoxLogPath = New System.Windows.Forms.TextBox
        Me.LabelMass = New System.Windows.Forms.Label
        Me.GroupBoxAutoPlant = New System.Windows.Forms.GroupBox
        Me.RadioButtonReportFormAuto = New System.Windows.Forms.RadioButton
        Me.RadioButtonReportToAuto = New System.Windows.Forms.RadioButton
        Me.GroupBoxStartMass = New System.Windows.Forms.GroupBox
        Me.LabelStartByWait = New System.Windows.Forms.Label
        Me.nudStartByWait = New System.Windows.Forms.NumericUpDown
        Me.RadioButtonStartByButton = New System.Windows.Forms.RadioButton
        Me.CheckBoxStartByWait = New System.Windows.Forms.CheckBox
        Me.RadioButtonStartByTouched = New System.Windows.Forms.RadioButton
        Me.TabPageStats = New System.Windows.Forms.TabPage
        Me.LabelStats = New System.Windows.Forms.Label
        Me.GroupBoxCurrentStats = New System.Windows.Forms.GroupBox
        Me.TextBoxTimes = New System.Windows.Forms.TextBox
        Me.TextBoxFalure = New System.Windows.Forms.TextBox
        Me.TextBoxSuccess = New System.Windows.Forms.TextBox
        Me.LabelTimes = New System.Windows.Forms.Label
        Me.ButtonResetAll = New System.Windows.Forms.Button
        Me.ButtonReset = New System.Windows.Forms.Button
        Me.LabelFalure = New System.Windows.Forms.Label
        Me.LabelSuccess = New System.Windows.Forms.Label
        Me.GroupBoxStatsInfo = New System.Windows.Forms.GroupBox
        Me.TreeViewStatsInfo = New System.Windows.Forms.TreeView
        Me.GroupBoxMaxStats = New System.Windows.Forms.GroupBox
        Me.nudMaxSuccess = New System.Windows.Forms.NumericUpDown
        Me.nudMaxFalure = New System.Windows.Forms.NumericUpDown
        Me.LabelMaxFalure = New System.Windows.Forms.Label
        Me.LabelMaxSuccess = New System.Windows.Forms.Label
        Me.TabPageBuffer = New System.Windows.Forms.TabPage
        Me.LabelBuffer = New System.Windows.Forms.Label
        Me.GroupBoxCheckSum = New System.Windows.Forms.GroupBox
        Me.LabelCheckSumAlgo = New System.Windows.Forms.Label
        Me.ComboBoxNoneChecksumBigBuffer = New System.Windows.Forms.ComboBox
        Me.ComboBoxChecksum = New System.Windows.Forms.ComboBox
        Me.CheckBoxNoneChecksumBigBuffer = New System.Windows.Forms.CheckBox
        Me.GroupBoxBuffer = New System.Windows.Forms.GroupBox
        Me.LabelBufferPath = New System.Windows.Forms.Label
        Me.TextBoxBufferPath = New System.Windows.Forms.TextBox
        Me.ButtonBufferPath = New System.Windows.Forms.Button
        Me.CheckBoxClearBufferClose = New System.Windows.Forms.CheckBox
        Me.CheckBoxClearBufferSelect = New System.Windows.Forms.CheckBox
        Me.CheckBoxCalcCheckSumAfterEdit = New System.Windows.Forms.CheckBox
        Me.TabPageParameters = New System.Windows.Forms.TabPage
        Me.GroupBoxAlarm = New System.Windows.Forms.GroupBox
        Me.CheckBoxCheckShort = New System.Windows.Forms.CheckBox
        Me.CheckBoxBeep = New System.Windows.Forms.CheckBox
        Me.CheckBoxCheckTouch = New System.Windows.Forms.CheckBox
        Me.CheckBoxAlarm = New System.Windows.Forms.CheckBox
        Me.LabelVol = New System.Windows.Forms.Label
        Me.GroupBoxSram = New System.Windows.Forms.GroupBox
        Me.nudPulseSram = New System.Windows.Forms.NumericUpDown
        Me.LabelPulseSram = New System.Windows.Forms.Label
        Me.GroupBoxNand = New System.Windows.Forms.GroupBox
        Me.nudTimeEraseNand = New System.Windows.Forms.NumericUpDown
        Me.LabelTimeoutNand = New System.Windows.Forms.Label
        Me.LabelTimeEraseNand = New System.Windows.Forms.Label
        Me.LabelPulseNand = New System.Windows.Forms.Label
        Me.nudPulseNand = New System.Windows.Forms.NumericUpDown
        Me.nudTimeoutNand = New System.Windows.Forms.NumericUpDown
        Me.GroupBoxNor = New System.Windows.Forms.GroupBox
        Me.nudTimeEraseNor = New System.Windows.Forms.NumericUpDown
        Me.LabelTimeEraseNor = New System.Windows.Forms.Label
        Me.nudTimeoutNor = New System.Windows.Forms.NumericUpDown
        Me.LabelTimeoutNor = New System.Windows.Forms.Label
        Me.nudPulseNor = New System.Windows.Forms.NumericUpDown
        Me.LabelPulseNor = New System.Windows.Forms.Label
        Me.GroupBoxVol = New System.Windows.Forms.GroupBox
        Me.nudOverCurrent = New System.Windows.Forms.NumericUpDown
        Me.LabelOvercurrent = New System.Windows.Forms.Label
        Me.nudVpp = New System.Windows.Forms.NumericUpDown
        Me.LabelVPP = New System.Windows.Forms.Label
        Me.nudVccio = New System.Windows.Forms.NumericUpDown
        Me.LabelVCCIO = New System.Windows.Forms.Label
        Me.nudVccq = New System.Windows.Forms.NumericUpDown
        Me.LabelVCCQ = New System.Windows.Forms.Label
        Me.nudVcc = New System.Windows.Forms.NumericUpDown
        Me.LabelVCC = New System.Windows.Forms.Label
        Me.TabControlOptions = New System.Windows.Forms.TabControl
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.ButtonDefault = New System.Windows.Forms.Button
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.TabPageMass.SuspendLayout()
        Me.GroupBoxLogPath.SuspendLayout()
        Me.GroupBoxAutoPlant.SuspendLayout()
        Me.GroupBoxStartMass.SuspendLayout()
        CType(Me.nudStartByWait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageStats.SuspendLayout()
        Me.GroupBoxCurrentStats.SuspendLayout()
        Me.GroupBoxStatsInfo.SuspendLayout()
        Me.GroupBoxMaxStats.SuspendLayout()
        CType(Me.nudMaxSuccess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMaxFalure, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBuffer.SuspendLayout()
        Me.GroupBoxCheckSum.SuspendLayout()
        Me.GroupBoxBuffer.SuspendLayout()
        Me.TabPageParameters.SuspendLayout()
        Me.GroupBoxAlarm.SuspendLayout()
        Me.GroupBoxSram.SuspendLayout()
        CType(Me.nudPulseSram, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxNand.SuspendLayout()
        CType(Me.nudTimeEraseNand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPulseNand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimeoutNand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxNor.SuspendLayout()
        CType(Me.nudTimeEraseNor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudTimeoutNor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPulseNor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxVol.SuspendLayout()
        CType(Me.nudOverCurrent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVpp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVccio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVccq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudVcc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabPageMass
        '
        Me.TabPageMass.Controls.Add(Me.GroupBoxLogPath)
        Me.TabPageMass.Controls.Add(Me.LabelMass)
        Me.TabPageMass.Controls.Add(Me.GroupBoxAutoPlant)
        Me.TabPageMass.Controls.Add(Me.GroupBoxStartMass)
        Me.TabPageMass.Location = New System.Drawing.Point(4, 24)
        Me.TabPageMass.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageMass.Name = "TabPageMass"
        Me.TabPageMass.Size = New System.Drawing.Size(440, 358)
        Me.TabPageMass.TabIndex = 11
        Me.TabPageMass.Text = "量产"
        Me.TabPageMass.UseVisualStyleBackColor = True
        '
        'GroupBoxLogPath
        '
        Me.GroupBoxLogPath.Controls.Add(Me.ButtonLogPath)
        Me.GroupBoxLogPath.Controls.Add(Me.TextBoxLogPath)
        Me.GroupBoxLogPath.Location = New System.Drawing.Point(8, 288)
        Me.GroupBoxLogPath.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxLogPath.Name = "GroupBoxLogPath"
        Me.GroupBoxLogPath.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxLogPath.Size = New System.Drawing.Size(424, 56)
        Me.GroupBoxLogPath.TabIndex = 31
        Me.GroupBoxLogPath.TabStop = False
        Me.GroupBoxLogPath.Text = "修改日志文件路径"
        '
        'ButtonLogPath
        '
        Me.ButtonLogPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonLogPath.Location = New System.Drawing.Point(336, 22)
        Me.ButtonLogPath.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonLogPath.Name = "ButtonLogPath"
        Me.ButtonLogPath.Size = New System.Drawing.Size(80, 24)
        Me.ButtonLogPath.TabIndex = 14
        Me.ButtonLogPath.Text = "浏览(&B)"
        Me.ButtonLogPath.UseVisualStyleBackColor = True
        '
        'TextBoxLogPath
        '
        Me.TextBoxLogPath.Location = New System.Drawing.Point(16, 24)
        Me.TextBoxLogPath.Name = "TextBoxLogPath"
        Me.TextBoxLogPath.ReadOnly = True
        Me.TextBoxLogPath.Size = New System.Drawing.Size(312, 21)
        Me.TextBoxLogPath.TabIndex = 0
        '
        'LabelMass
        '
        Me.LabelMass.AutoSize = True
        Me.LabelMass.Location = New System.Drawing.Point(16, 16)
        Me.LabelMass.Name = "LabelMass"
        Me.LabelMass.Size = New System.Drawing.Size(221, 12)
        Me.LabelMass.TabIndex = 30
        Me.LabelMass.Text = "修改量产设置，可适应各种自动机械设备"
        '
        'GroupBoxAutoPlant
        '
        Me.GroupBoxAutoPlant.Controls.Add(Me.RadioButtonReportFormAuto)
        Me.GroupBoxAutoPlant.Controls.Add(Me.RadioButtonReportToAuto)
        Me.GroupBoxAutoPlant.Location = New System.Drawing.Point(8, 200)
        Me.GroupBoxAutoPlant.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAutoPlant.Name = "GroupBoxAutoPlant"
        Me.GroupBoxAutoPlant.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAutoPlant.Size = New System.Drawing.Size(424, 80)
        Me.GroupBoxAutoPlant.TabIndex = 10
        Me.GroupBoxAutoPlant.TabStop = False
        Me.GroupBoxAutoPlant.Text = "自动设备选项"
        '
        'RadioButtonReportFormAuto
        '
        Me.RadioButtonReportFormAuto.AutoSize = True
        Me.RadioButtonReportFormAuto.Enabled = False
        Me.RadioButtonReportFormAuto.Location = New System.Drawing.Point(16, 48)
        Me.RadioButtonReportFormAuto.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonReportFormAuto.Name = "RadioButtonReportFormAuto"
        Me.RadioButtonReportFormAuto.Size = New System.Drawing.Size(131, 16)
        Me.RadioButtonReportFormAuto.TabIndex = 30
        Me.RadioButtonReportFormAuto.Text = "自动设备通知编程器"
        Me.RadioButtonReportFormAuto.UseVisualStyleBackColor = True
        '
        'RadioButtonReportToAuto
        '
        Me.RadioButtonReportToAuto.AutoSize = True
        Me.RadioButtonReportToAuto.Checked = True
        Me.RadioButtonReportToAuto.Location = New System.Drawing.Point(16, 24)
        Me.RadioButtonReportToAuto.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonReportToAuto.Name = "RadioButtonReportToAuto"
        Me.RadioButtonReportToAuto.Size = New System.Drawing.Size(131, 16)
        Me.RadioButtonReportToAuto.TabIndex = 29
        Me.RadioButtonReportToAuto.TabStop = True
        Me.RadioButtonReportToAuto.Text = "编程器通知自动设备"
        Me.RadioButtonReportToAuto.UseVisualStyleBackColor = True
        '
        'GroupBoxStartMass
        '
        Me.GroupBoxStartMass.Controls.Add(Me.LabelStartByWait)
        Me.GroupBoxStartMass.Controls.Add(Me.nudStartByWait)
        Me.GroupBoxStartMass.Controls.Add(Me.RadioButtonStartByButton)
        Me.GroupBoxStartMass.Controls.Add(Me.CheckBoxStartByWait)
        Me.GroupBoxStartMass.Controls.Add(Me.RadioButtonStartByTouched)
        Me.GroupBoxStartMass.Location = New System.Drawing.Point(8, 40)
        Me.GroupBoxStartMass.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxStartMass.Name = "GroupBoxStartMass"
        Me.GroupBoxStartMass.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxStartMass.Size = New System.Drawing.Size(424, 152)
        Me.GroupBoxStartMass.TabIndex = 8
        Me.GroupBoxStartMass.TabStop = False
        Me.GroupBoxStartMass.Text = "启动编程选项"
        '
        'LabelStartByWait
        '
        Me.LabelStartByWait.AutoSize = True
        Me.LabelStartByWait.Location = New System.Drawing.Point(32, 96)
        Me.LabelStartByWait.Name = "LabelStartByWait"
        Me.LabelStartByWait.Size = New System.Drawing.Size(89, 12)
        Me.LabelStartByWait.TabIndex = 34
        Me.LabelStartByWait.Text = "等待时间（秒）"
        '
        'nudStartByWait
        '
        Me.nudStartByWait.Location = New System.Drawing.Point(32, 112)
        Me.nudStartByWait.Margin = New System.Windows.Forms.Padding(2)
        Me.nudStartByWait.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudStartByWait.Name = "nudStartByWait"
        Me.nudStartByWait.Size = New System.Drawing.Size(80, 21)
        Me.nudStartByWait.TabIndex = 33
        '
        'RadioButtonStartByButton
        '
        Me.RadioButtonStartByButton.AutoSize = True
        Me.RadioButtonStartByButton.Location = New System.Drawing.Point(16, 24)
        Me.RadioButtonStartByButton.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonStartByButton.Name = "RadioButtonStartByButton"
        Me.RadioButtonStartByButton.Size = New System.Drawing.Size(329, 16)
        Me.RadioButtonStartByButton.TabIndex = 32
        Me.RadioButtonStartByButton.Text = "点击[确定]按钮或者按下主机[START]按钮后启动编程操作"
        Me.RadioButtonStartByButton.UseVisualStyleBackColor = True
        '
        'CheckBoxStartByWait
        '
        Me.CheckBoxStartByWait.AutoSize = True
        Me.CheckBoxStartByWait.Location = New System.Drawing.Point(16, 72)
        Me.CheckBoxStartByWait.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxStartByWait.Name = "CheckBoxStartByWait"
        Me.CheckBoxStartByWait.Size = New System.Drawing.Size(168, 16)
        Me.CheckBoxStartByWait.TabIndex = 28
        Me.CheckBoxStartByWait.Text = "量产模式自动忽略接触不良"
        Me.CheckBoxStartByWait.UseVisualStyleBackColor = True
        '
        'RadioButtonStartByTouched
        '
        Me.RadioButtonStartByTouched.AutoSize = True
        Me.RadioButtonStartByTouched.Checked = True
        Me.RadioButtonStartByTouched.Location = New System.Drawing.Point(16, 48)
        Me.RadioButtonStartByTouched.Margin = New System.Windows.Forms.Padding(2)
        Me.RadioButtonStartByTouched.Name = "RadioButtonStartByTouched"
        Me.RadioButtonStartByTouched.Size = New System.Drawing.Size(179, 16)
        Me.RadioButtonStartByTouched.TabIndex = 31
        Me.RadioButtonStartByTouched.TabStop = True
        Me.RadioButtonStartByTouched.Text = "器件接触良好后启动编程操作"
        Me.RadioButtonStartByTouched.UseVisualStyleBackColor = True
        '
        'TabPageStats
        '
        Me.TabPageStats.Controls.Add(Me.LabelStats)
        Me.TabPageStats.Controls.Add(Me.GroupBoxCurrentStats)
        Me.TabPageStats.Controls.Add(Me.GroupBoxStatsInfo)
        Me.TabPageStats.Controls.Add(Me.GroupBoxMaxStats)
        Me.TabPageStats.Location = New System.Drawing.Point(4, 24)
        Me.TabPageStats.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageStats.Name = "TabPageStats"
        Me.TabPageStats.Size = New System.Drawing.Size(440, 358)
        Me.TabPageStats.TabIndex = 8
        Me.TabPageStats.Text = "统计"
        Me.TabPageStats.UseVisualStyleBackColor = True
        '
        'LabelStats
        '
        Me.LabelStats.AutoSize = True
        Me.LabelStats.Location = New System.Drawing.Point(16, 16)
        Me.LabelStats.Name = "LabelStats"
        Me.LabelStats.Size = New System.Drawing.Size(233, 12)
        Me.LabelStats.TabIndex = 30
        Me.LabelStats.Text = "统计用于记录烧录的结果，量产前必须设定"
        '
        'GroupBoxCurrentStats
        '
        Me.GroupBoxCurrentStats.Controls.Add(Me.TextBoxTimes)
        Me.GroupBoxCurrentStats.Controls.Add(Me.TextBoxFalure)
        Me.GroupBoxCurrentStats.Controls.Add(Me.TextBoxSuccess)
        Me.GroupBoxCurrentStats.Controls.Add(Me.LabelTimes)
        Me.GroupBoxCurrentStats.Controls.Add(Me.ButtonResetAll)
        Me.GroupBoxCurrentStats.Controls.Add(Me.ButtonReset)
        Me.GroupBoxCurrentStats.Controls.Add(Me.LabelFalure)
        Me.GroupBoxCurrentStats.Controls.Add(Me.LabelSuccess)
        Me.GroupBoxCurrentStats.Location = New System.Drawing.Point(224, 136)
        Me.GroupBoxCurrentStats.Name = "GroupBoxCurrentStats"
        Me.GroupBoxCurrentStats.Size = New System.Drawing.Size(208, 216)
        Me.GroupBoxCurrentStats.TabIndex = 7
        Me.GroupBoxCurrentStats.TabStop = False
        Me.GroupBoxCurrentStats.Text = "当前计数 (主机1)"
        '
        'TextBoxTimes
        '
        Me.TextBoxTimes.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxTimes.Location = New System.Drawing.Point(100, 93)
        Me.TextBoxTimes.Name = "TextBoxTimes"
        Me.TextBoxTimes.ReadOnly = True
        Me.TextBoxTimes.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxTimes.TabIndex = 40
        Me.TextBoxTimes.Text = "0"
        '
        'TextBoxFalure
        '
        Me.TextBoxFalure.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxFalure.Location = New System.Drawing.Point(100, 61)
        Me.TextBoxFalure.Name = "TextBoxFalure"
        Me.TextBoxFalure.ReadOnly = True
        Me.TextBoxFalure.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxFalure.TabIndex = 40
        Me.TextBoxFalure.Text = "0"
        '
        'TextBoxSuccess
        '
        Me.TextBoxSuccess.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxSuccess.Location = New System.Drawing.Point(100, 28)
        Me.TextBoxSuccess.Name = "TextBoxSuccess"
        Me.TextBoxSuccess.ReadOnly = True
        Me.TextBoxSuccess.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxSuccess.TabIndex = 40
        Me.TextBoxSuccess.Text = "0"
        '
        'LabelTimes
        '
        Me.LabelTimes.AutoSize = True
        Me.LabelTimes.Location = New System.Drawing.Point(26, 97)
        Me.LabelTimes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTimes.Name = "LabelTimes"
        Me.LabelTimes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTimes.Size = New System.Drawing.Size(53, 12)
        Me.LabelTimes.TabIndex = 36
        Me.LabelTimes.Text = "累计耗时"
        Me.LabelTimes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonResetAll
        '
        Me.ButtonResetAll.Location = New System.Drawing.Point(16, 184)
        Me.ButtonResetAll.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonResetAll.Name = "ButtonResetAll"
        Me.ButtonResetAll.Size = New System.Drawing.Size(164, 24)
        Me.ButtonResetAll.TabIndex = 39
        Me.ButtonResetAll.Text = "全部主机计数清零(&A)"
        Me.ButtonResetAll.UseVisualStyleBackColor = True
        '
        'ButtonReset
        '
        Me.ButtonReset.Location = New System.Drawing.Point(16, 144)
        Me.ButtonReset.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonReset.Name = "ButtonReset"
        Me.ButtonReset.Size = New System.Drawing.Size(164, 24)
        Me.ButtonReset.TabIndex = 38
        Me.ButtonReset.Text = "当前主机计数清零(&R)"
        Me.ButtonReset.UseVisualStyleBackColor = True
        '
        'LabelFalure
        '
        Me.LabelFalure.AutoSize = True
        Me.LabelFalure.Location = New System.Drawing.Point(26, 65)
        Me.LabelFalure.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelFalure.Name = "LabelFalure"
        Me.LabelFalure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelFalure.Size = New System.Drawing.Size(53, 12)
        Me.LabelFalure.TabIndex = 34
        Me.LabelFalure.Text = "错误计数"
        Me.LabelFalure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelSuccess
        '
        Me.LabelSuccess.AutoSize = True
        Me.LabelSuccess.Location = New System.Drawing.Point(26, 32)
        Me.LabelSuccess.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelSuccess.Name = "LabelSuccess"
        Me.LabelSuccess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSuccess.Size = New System.Drawing.Size(53, 12)
        Me.LabelSuccess.TabIndex = 32
        Me.LabelSuccess.Text = "成功计数"
        Me.LabelSuccess.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxStatsInfo
        '
        Me.GroupBoxStatsInfo.Controls.Add(Me.TreeViewStatsInfo)
        Me.GroupBoxStatsInfo.Location = New System.Drawing.Point(8, 40)
        Me.GroupBoxStatsInfo.Name = "GroupBoxStatsInfo"
        Me.GroupBoxStatsInfo.Padding = New System.Windows.Forms.Padding(8)
        Me.GroupBoxStatsInfo.Size = New System.Drawing.Size(208, 312)
        Me.GroupBoxStatsInfo.TabIndex = 7
        Me.GroupBoxStatsInfo.TabStop = False
        Me.GroupBoxStatsInfo.Text = "统计信息"
        '
        'TreeViewStatsInfo
        '
        Me.TreeViewStatsInfo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeViewStatsInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeViewStatsInfo.ItemHeight = 20
        Me.TreeViewStatsInfo.Location = New System.Drawing.Point(8, 22)
        Me.TreeViewStatsInfo.Margin = New System.Windows.Forms.Padding(2)
        Me.TreeViewStatsInfo.Name = "TreeViewStatsInfo"
        TreeNode82.Name = "节点3"
        TreeNode82.Text = "最大计数"
        TreeNode83.Name = "节点3"
        TreeNode83.Text = "当前计算"
        TreeNode84.Name = "节点4"
        TreeNode84.Text = "最大错误"
        TreeNode85.Name = "节点5"
        TreeNode85.Text = "当前错误"
        TreeNode86.Name = "节点6"
        TreeNode86.Text = "累计计数"
        TreeNode87.Name = "节点7"
        TreeNode87.Text = "设定"
        TreeNode81.ImageKey = "statHost1.ico"
        TreeNode81.Name = "节点2"
        TreeNode81.SelectedImageKey = "statHost1.ico"
        TreeNode81.Text = "主机1统计"
        Me.TreeViewStatsInfo.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode81})
        Me.TreeViewStatsInfo.ShowLines = False
        Me.TreeViewStatsInfo.Size = New System.Drawing.Size(192, 282)
        Me.TreeViewStatsInfo.TabIndex = 5
        '
        'GroupBoxMaxStats
        '
        Me.GroupBoxMaxStats.Controls.Add(Me.nudMaxSuccess)
        Me.GroupBoxMaxStats.Controls.Add(Me.nudMaxFalure)
        Me.GroupBoxMaxStats.Controls.Add(Me.LabelMaxFalure)
        Me.GroupBoxMaxStats.Controls.Add(Me.LabelMaxSuccess)
        Me.GroupBoxMaxStats.Location = New System.Drawing.Point(224, 40)
        Me.GroupBoxMaxStats.Name = "GroupBoxMaxStats"
        Me.GroupBoxMaxStats.Size = New System.Drawing.Size(208, 88)
        Me.GroupBoxMaxStats.TabIndex = 7
        Me.GroupBoxMaxStats.TabStop = False
        Me.GroupBoxMaxStats.Text = "最大计数"
        '
        'nudMaxSuccess
        '
        Me.nudMaxSuccess.Location = New System.Drawing.Point(100, 20)
        Me.nudMaxSuccess.Margin = New System.Windows.Forms.Padding(2)
        Me.nudMaxSuccess.Maximum = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.nudMaxSuccess.Name = "nudMaxSuccess"
        Me.nudMaxSuccess.Size = New System.Drawing.Size(82, 21)
        Me.nudMaxSuccess.TabIndex = 32
        Me.nudMaxSuccess.Value = New Decimal(New Integer() {10000, 0, 0, 0})
        '
        'nudMaxFalure
        '
        Me.nudMaxFalure.Location = New System.Drawing.Point(100, 52)
        Me.nudMaxFalure.Margin = New System.Windows.Forms.Padding(2)
        Me.nudMaxFalure.Maximum = New Decimal(New Integer() {99999998, 0, 0, 0})
        Me.nudMaxFalure.Name = "nudMaxFalure"
        Me.nudMaxFalure.Size = New System.Drawing.Size(82, 21)
        Me.nudMaxFalure.TabIndex = 31
        Me.nudMaxFalure.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'LabelMaxFalure
        '
        Me.LabelMaxFalure.AutoSize = True
        Me.LabelMaxFalure.Location = New System.Drawing.Point(26, 56)
        Me.LabelMaxFalure.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMaxFalure.Name = "LabelMaxFalure"
        Me.LabelMaxFalure.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelMaxFalure.Size = New System.Drawing.Size(53, 12)
        Me.LabelMaxFalure.TabIndex = 30
        Me.LabelMaxFalure.Text = "最大错误"
        Me.LabelMaxFalure.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelMaxSuccess
        '
        Me.LabelMaxSuccess.AutoSize = True
        Me.LabelMaxSuccess.Location = New System.Drawing.Point(26, 24)
        Me.LabelMaxSuccess.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelMaxSuccess.Name = "LabelMaxSuccess"
        Me.LabelMaxSuccess.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelMaxSuccess.Size = New System.Drawing.Size(53, 12)
        Me.LabelMaxSuccess.TabIndex = 29
        Me.LabelMaxSuccess.Text = "最大成功"
        Me.LabelMaxSuccess.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TabPageBuffer
        '
        Me.TabPageBuffer.Controls.Add(Me.LabelBuffer)
        Me.TabPageBuffer.Controls.Add(Me.GroupBoxCheckSum)
        Me.TabPageBuffer.Controls.Add(Me.GroupBoxBuffer)
        Me.TabPageBuffer.Location = New System.Drawing.Point(4, 24)
        Me.TabPageBuffer.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageBuffer.Name = "TabPageBuffer"
        Me.TabPageBuffer.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPageBuffer.Size = New System.Drawing.Size(440, 358)
        Me.TabPageBuffer.TabIndex = 1
        Me.TabPageBuffer.Text = "缓冲区"
        Me.TabPageBuffer.UseVisualStyleBackColor = True
        '
        'LabelBuffer
        '
        Me.LabelBuffer.Location = New System.Drawing.Point(16, 16)
        Me.LabelBuffer.Name = "LabelBuffer"
        Me.LabelBuffer.Size = New System.Drawing.Size(425, 16)
        Me.LabelBuffer.TabIndex = 29
        Me.LabelBuffer.Text = "设置与缓冲区有关的选项"
        '
        'GroupBoxCheckSum
        '
        Me.GroupBoxCheckSum.Controls.Add(Me.LabelCheckSumAlgo)
        Me.GroupBoxCheckSum.Controls.Add(Me.ComboBoxNoneChecksumBigBuffer)
        Me.GroupBoxCheckSum.Controls.Add(Me.ComboBoxChecksum)
        Me.GroupBoxCheckSum.Controls.Add(Me.CheckBoxNoneChecksumBigBuffer)
        Me.GroupBoxCheckSum.Location = New System.Drawing.Point(8, 216)
        Me.GroupBoxCheckSum.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxCheckSum.Name = "GroupBoxCheckSum"
        Me.GroupBoxCheckSum.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxCheckSum.Size = New System.Drawing.Size(424, 136)
        Me.GroupBoxCheckSum.TabIndex = 13
        Me.GroupBoxCheckSum.TabStop = False
        Me.GroupBoxCheckSum.Text = "校验码"
        '
        'LabelCheckSumAlgo
        '
        Me.LabelCheckSumAlgo.AutoSize = True
        Me.LabelCheckSumAlgo.Location = New System.Drawing.Point(32, 24)
        Me.LabelCheckSumAlgo.Name = "LabelCheckSumAlgo"
        Me.LabelCheckSumAlgo.Size = New System.Drawing.Size(65, 12)
        Me.LabelCheckSumAlgo.TabIndex = 35
        Me.LabelCheckSumAlgo.Text = "选择校验码"
        '
        'ComboBoxNoneChecksumBigBuffer
        '
        Me.ComboBoxNoneChecksumBigBuffer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxNoneChecksumBigBuffer.FormattingEnabled = True
        Me.ComboBoxNoneChecksumBigBuffer.Items.AddRange(New Object() {"1GB", "2GB", "4GB", "8GB", "16GB"})
        Me.ComboBoxNoneChecksumBigBuffer.Location = New System.Drawing.Point(32, 104)
        Me.ComboBoxNoneChecksumBigBuffer.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxNoneChecksumBigBuffer.Name = "ComboBoxNoneChecksumBigBuffer"
        Me.ComboBoxNoneChecksumBigBuffer.Size = New System.Drawing.Size(296, 20)
        Me.ComboBoxNoneChecksumBigBuffer.TabIndex = 34
        '
        'ComboBoxChecksum
        '
        Me.ComboBoxChecksum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxChecksum.FormattingEnabled = True
        Me.ComboBoxChecksum.Items.AddRange(New Object() {"CheckSum32", "CheckSum64", "MD5", "SHA-1"})
        Me.ComboBoxChecksum.Location = New System.Drawing.Point(32, 48)
        Me.ComboBoxChecksum.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBoxChecksum.Name = "ComboBoxChecksum"
        Me.ComboBoxChecksum.Size = New System.Drawing.Size(296, 20)
        Me.ComboBoxChecksum.TabIndex = 0
        '
        'CheckBoxNoneChecksumBigBuffer
        '
        Me.CheckBoxNoneChecksumBigBuffer.AutoSize = True
        Me.CheckBoxNoneChecksumBigBuffer.Checked = True
        Me.CheckBoxNoneChecksumBigBuffer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxNoneChecksumBigBuffer.Location = New System.Drawing.Point(16, 80)
        Me.CheckBoxNoneChecksumBigBuffer.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxNoneChecksumBigBuffer.Name = "CheckBoxNoneChecksumBigBuffer"
        Me.CheckBoxNoneChecksumBigBuffer.Size = New System.Drawing.Size(204, 16)
        Me.CheckBoxNoneChecksumBigBuffer.TabIndex = 33
        Me.CheckBoxNoneChecksumBigBuffer.Text = "超过下面容量的文件不计算校验码"
        Me.CheckBoxNoneChecksumBigBuffer.UseVisualStyleBackColor = True
        '
        'GroupBoxBuffer
        '
        Me.GroupBoxBuffer.Controls.Add(Me.LabelBufferPath)
        Me.GroupBoxBuffer.Controls.Add(Me.TextBoxBufferPath)
        Me.GroupBoxBuffer.Controls.Add(Me.ButtonBufferPath)
        Me.GroupBoxBuffer.Controls.Add(Me.CheckBoxClearBufferClose)
        Me.GroupBoxBuffer.Controls.Add(Me.CheckBoxClearBufferSelect)
        Me.GroupBoxBuffer.Controls.Add(Me.CheckBoxCalcCheckSumAfterEdit)
        Me.GroupBoxBuffer.Location = New System.Drawing.Point(8, 40)
        Me.GroupBoxBuffer.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxBuffer.Name = "GroupBoxBuffer"
        Me.GroupBoxBuffer.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxBuffer.Size = New System.Drawing.Size(424, 160)
        Me.GroupBoxBuffer.TabIndex = 9
        Me.GroupBoxBuffer.TabStop = False
        Me.GroupBoxBuffer.Text = "缓冲区"
        '
        'LabelBufferPath
        '
        Me.LabelBufferPath.AutoSize = True
        Me.LabelBufferPath.Location = New System.Drawing.Point(32, 104)
        Me.LabelBufferPath.Name = "LabelBufferPath"
        Me.LabelBufferPath.Size = New System.Drawing.Size(89, 12)
        Me.LabelBufferPath.TabIndex = 38
        Me.LabelBufferPath.Text = "更改缓冲区路径"
        '
        'TextBoxBufferPath
        '
        Me.TextBoxBufferPath.Location = New System.Drawing.Point(32, 128)
        Me.TextBoxBufferPath.Name = "TextBoxBufferPath"
        Me.TextBoxBufferPath.ReadOnly = True
        Me.TextBoxBufferPath.Size = New System.Drawing.Size(296, 21)
        Me.TextBoxBufferPath.TabIndex = 37
        '
        'ButtonBufferPath
        '
        Me.ButtonBufferPath.Location = New System.Drawing.Point(336, 126)
        Me.ButtonBufferPath.Name = "ButtonBufferPath"
        Me.ButtonBufferPath.Size = New System.Drawing.Size(80, 24)
        Me.ButtonBufferPath.TabIndex = 36
        Me.ButtonBufferPath.Text = "浏览(&B)"
        Me.ButtonBufferPath.UseVisualStyleBackColor = True
        '
        'CheckBoxClearBufferClose
        '
        Me.CheckBoxClearBufferClose.AutoSize = True
        Me.CheckBoxClearBufferClose.Location = New System.Drawing.Point(16, 48)
        Me.CheckBoxClearBufferClose.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxClearBufferClose.Name = "CheckBoxClearBufferClose"
        Me.CheckBoxClearBufferClose.Size = New System.Drawing.Size(144, 16)
        Me.CheckBoxClearBufferClose.TabIndex = 28
        Me.CheckBoxClearBufferClose.Text = "关闭软件前清空缓冲区"
        Me.CheckBoxClearBufferClose.UseVisualStyleBackColor = True
        '
        'CheckBoxClearBufferSelect
        '
        Me.CheckBoxClearBufferSelect.AutoSize = True
        Me.CheckBoxClearBufferSelect.Checked = True
        Me.CheckBoxClearBufferSelect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxClearBufferSelect.Location = New System.Drawing.Point(16, 24)
        Me.CheckBoxClearBufferSelect.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxClearBufferSelect.Name = "CheckBoxClearBufferSelect"
        Me.CheckBoxClearBufferSelect.Size = New System.Drawing.Size(144, 16)
        Me.CheckBoxClearBufferSelect.TabIndex = 27
        Me.CheckBoxClearBufferSelect.Text = "选择器件后清空缓冲区"
        Me.CheckBoxClearBufferSelect.UseVisualStyleBackColor = True
        '
        'CheckBoxCalcCheckSumAfterEdit
        '
        Me.CheckBoxCalcCheckSumAfterEdit.AutoSize = True
        Me.CheckBoxCalcCheckSumAfterEdit.Location = New System.Drawing.Point(16, 72)
        Me.CheckBoxCalcCheckSumAfterEdit.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxCalcCheckSumAfterEdit.Name = "CheckBoxCalcCheckSumAfterEdit"
        Me.CheckBoxCalcCheckSumAfterEdit.Size = New System.Drawing.Size(180, 16)
        Me.CheckBoxCalcCheckSumAfterEdit.TabIndex = 28
        Me.CheckBoxCalcCheckSumAfterEdit.Text = "编辑缓冲区后自动计算校验码"
        Me.CheckBoxCalcCheckSumAfterEdit.UseVisualStyleBackColor = True
        '
        'TabPageParameters
        '
        Me.TabPageParameters.Controls.Add(Me.GroupBoxAlarm)
        Me.TabPageParameters.Controls.Add(Me.LabelVol)
        Me.TabPageParameters.Controls.Add(Me.GroupBoxSram)
        Me.TabPageParameters.Controls.Add(Me.GroupBoxNand)
        Me.TabPageParameters.Controls.Add(Me.GroupBoxNor)
        Me.TabPageParameters.Controls.Add(Me.GroupBoxVol)
        Me.TabPageParameters.Location = New System.Drawing.Point(4, 24)
        Me.TabPageParameters.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageParameters.Name = "TabPageParameters"
        Me.TabPageParameters.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPageParameters.Size = New System.Drawing.Size(440, 358)
        Me.TabPageParameters.TabIndex = 3
        Me.TabPageParameters.Text = "参数"
        Me.TabPageParameters.UseVisualStyleBackColor = True
        '
        'GroupBoxAlarm
        '
        Me.GroupBoxAlarm.Controls.Add(Me.CheckBoxCheckShort)
        Me.GroupBoxAlarm.Controls.Add(Me.CheckBoxBeep)
        Me.GroupBoxAlarm.Controls.Add(Me.CheckBoxCheckTouch)
        Me.GroupBoxAlarm.Controls.Add(Me.CheckBoxAlarm)
        Me.GroupBoxAlarm.Location = New System.Drawing.Point(8, 224)
        Me.GroupBoxAlarm.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAlarm.Name = "GroupBoxAlarm"
        Me.GroupBoxAlarm.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxAlarm.Size = New System.Drawing.Size(208, 120)
        Me.GroupBoxAlarm.TabIndex = 31
        Me.GroupBoxAlarm.TabStop = False
        Me.GroupBoxAlarm.Text = "安全与警告"
        '
        'CheckBoxCheckShort
        '
        Me.CheckBoxCheckShort.AutoSize = True
        Me.CheckBoxCheckShort.Location = New System.Drawing.Point(16, 48)
        Me.CheckBoxCheckShort.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxCheckShort.Name = "CheckBoxCheckShort"
        Me.CheckBoxCheckShort.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxCheckShort.TabIndex = 30
        Me.CheckBoxCheckShort.Text = "短路检测"
        Me.CheckBoxCheckShort.UseVisualStyleBackColor = True
        '
        'CheckBoxBeep
        '
        Me.CheckBoxBeep.AutoSize = True
        Me.CheckBoxBeep.Checked = True
        Me.CheckBoxBeep.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxBeep.Location = New System.Drawing.Point(16, 96)
        Me.CheckBoxBeep.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxBeep.Name = "CheckBoxBeep"
        Me.CheckBoxBeep.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxBeep.TabIndex = 29
        Me.CheckBoxBeep.Text = "喇叭提示"
        Me.CheckBoxBeep.UseVisualStyleBackColor = True
        '
        'CheckBoxCheckTouch
        '
        Me.CheckBoxCheckTouch.AutoSize = True
        Me.CheckBoxCheckTouch.Checked = True
        Me.CheckBoxCheckTouch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxCheckTouch.Location = New System.Drawing.Point(16, 24)
        Me.CheckBoxCheckTouch.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxCheckTouch.Name = "CheckBoxCheckTouch"
        Me.CheckBoxCheckTouch.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxCheckTouch.TabIndex = 28
        Me.CheckBoxCheckTouch.Text = "接触检测"
        Me.CheckBoxCheckTouch.UseVisualStyleBackColor = True
        '
        'CheckBoxAlarm
        '
        Me.CheckBoxAlarm.AutoSize = True
        Me.CheckBoxAlarm.Checked = True
        Me.CheckBoxAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxAlarm.Location = New System.Drawing.Point(16, 72)
        Me.CheckBoxAlarm.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBoxAlarm.Name = "CheckBoxAlarm"
        Me.CheckBoxAlarm.Size = New System.Drawing.Size(72, 16)
        Me.CheckBoxAlarm.TabIndex = 27
        Me.CheckBoxAlarm.Text = "警告提示"
        Me.CheckBoxAlarm.UseVisualStyleBackColor = True
        '
        'LabelVol
        '
        Me.LabelVol.AutoSize = True
        Me.LabelVol.Location = New System.Drawing.Point(16, 16)
        Me.LabelVol.Name = "LabelVol"
        Me.LabelVol.Size = New System.Drawing.Size(305, 12)
        Me.LabelVol.TabIndex = 28
        Me.LabelVol.Text = "适当改变电压、编程脉冲和超时参数，可提高速度和性能"
        '
        'GroupBoxSram
        '
        Me.GroupBoxSram.Controls.Add(Me.nudPulseSram)
        Me.GroupBoxSram.Controls.Add(Me.LabelPulseSram)
        Me.GroupBoxSram.Location = New System.Drawing.Point(224, 288)
        Me.GroupBoxSram.Name = "GroupBoxSram"
        Me.GroupBoxSram.Size = New System.Drawing.Size(208, 56)
        Me.GroupBoxSram.TabIndex = 27
        Me.GroupBoxSram.TabStop = False
        Me.GroupBoxSram.Text = "访问脉冲"
        '
        'nudPulseSram
        '
        Me.nudPulseSram.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudPulseSram.Location = New System.Drawing.Point(132, 20)
        Me.nudPulseSram.Margin = New System.Windows.Forms.Padding(2)
        Me.nudPulseSram.Maximum = New Decimal(New Integer() {5020, 0, 0, 0})
        Me.nudPulseSram.Name = "nudPulseSram"
        Me.nudPulseSram.Size = New System.Drawing.Size(56, 21)
        Me.nudPulseSram.TabIndex = 30
        Me.nudPulseSram.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'LabelPulseSram
        '
        Me.LabelPulseSram.AutoSize = True
        Me.LabelPulseSram.Location = New System.Drawing.Point(8, 24)
        Me.LabelPulseSram.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPulseSram.Name = "LabelPulseSram"
        Me.LabelPulseSram.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPulseSram.Size = New System.Drawing.Size(101, 12)
        Me.LabelPulseSram.TabIndex = 29
        Me.LabelPulseSram.Text = "SRAM访问脉冲(nS)"
        '
        'GroupBoxNand
        '
        Me.GroupBoxNand.Controls.Add(Me.nudTimeEraseNand)
        Me.GroupBoxNand.Controls.Add(Me.LabelTimeoutNand)
        Me.GroupBoxNand.Controls.Add(Me.LabelTimeEraseNand)
        Me.GroupBoxNand.Controls.Add(Me.LabelPulseNand)
        Me.GroupBoxNand.Controls.Add(Me.nudPulseNand)
        Me.GroupBoxNand.Controls.Add(Me.nudTimeoutNand)
        Me.GroupBoxNand.Location = New System.Drawing.Point(224, 40)
        Me.GroupBoxNand.Name = "GroupBoxNand"
        Me.GroupBoxNand.Size = New System.Drawing.Size(208, 120)
        Me.GroupBoxNand.TabIndex = 26
        Me.GroupBoxNand.TabStop = False
        Me.GroupBoxNand.Text = "编程脉冲与超时(NAND)"
        '
        'nudTimeEraseNand
        '
        Me.nudTimeEraseNand.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudTimeEraseNand.Location = New System.Drawing.Point(132, 82)
        Me.nudTimeEraseNand.Margin = New System.Windows.Forms.Padding(2)
        Me.nudTimeEraseNand.Maximum = New Decimal(New Integer() {50020, 0, 0, 0})
        Me.nudTimeEraseNand.Name = "nudTimeEraseNand"
        Me.nudTimeEraseNand.Size = New System.Drawing.Size(56, 21)
        Me.nudTimeEraseNand.TabIndex = 32
        '
        'LabelTimeoutNand
        '
        Me.LabelTimeoutNand.AutoSize = True
        Me.LabelTimeoutNand.Location = New System.Drawing.Point(8, 54)
        Me.LabelTimeoutNand.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTimeoutNand.Name = "LabelTimeoutNand"
        Me.LabelTimeoutNand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTimeoutNand.Size = New System.Drawing.Size(77, 12)
        Me.LabelTimeoutNand.TabIndex = 27
        Me.LabelTimeoutNand.Text = "编程超时(uS)"
        '
        'LabelTimeEraseNand
        '
        Me.LabelTimeEraseNand.AutoSize = True
        Me.LabelTimeEraseNand.Location = New System.Drawing.Point(8, 86)
        Me.LabelTimeEraseNand.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTimeEraseNand.Name = "LabelTimeEraseNand"
        Me.LabelTimeEraseNand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTimeEraseNand.Size = New System.Drawing.Size(71, 12)
        Me.LabelTimeEraseNand.TabIndex = 31
        Me.LabelTimeEraseNand.Text = "擦除超时(S)"
        '
        'LabelPulseNand
        '
        Me.LabelPulseNand.AutoSize = True
        Me.LabelPulseNand.Location = New System.Drawing.Point(8, 24)
        Me.LabelPulseNand.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPulseNand.Name = "LabelPulseNand"
        Me.LabelPulseNand.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPulseNand.Size = New System.Drawing.Size(77, 12)
        Me.LabelPulseNand.TabIndex = 25
        Me.LabelPulseNand.Text = "编程脉冲(nS)"
        '
        'nudPulseNand
        '
        Me.nudPulseNand.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudPulseNand.Location = New System.Drawing.Point(132, 20)
        Me.nudPulseNand.Margin = New System.Windows.Forms.Padding(2)
        Me.nudPulseNand.Maximum = New Decimal(New Integer() {50020, 0, 0, 0})
        Me.nudPulseNand.Name = "nudPulseNand"
        Me.nudPulseNand.Size = New System.Drawing.Size(56, 21)
        Me.nudPulseNand.TabIndex = 26
        '
        'nudTimeoutNand
        '
        Me.nudTimeoutNand.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudTimeoutNand.Location = New System.Drawing.Point(132, 50)
        Me.nudTimeoutNand.Margin = New System.Windows.Forms.Padding(2)
        Me.nudTimeoutNand.Maximum = New Decimal(New Integer() {50020, 0, 0, 0})
        Me.nudTimeoutNand.Name = "nudTimeoutNand"
        Me.nudTimeoutNand.Size = New System.Drawing.Size(56, 21)
        Me.nudTimeoutNand.TabIndex = 28
        '
        'GroupBoxNor
        '
        Me.GroupBoxNor.Controls.Add(Me.nudTimeEraseNor)
        Me.GroupBoxNor.Controls.Add(Me.LabelTimeEraseNor)
        Me.GroupBoxNor.Controls.Add(Me.nudTimeoutNor)
        Me.GroupBoxNor.Controls.Add(Me.LabelTimeoutNor)
        Me.GroupBoxNor.Controls.Add(Me.nudPulseNor)
        Me.GroupBoxNor.Controls.Add(Me.LabelPulseNor)
        Me.GroupBoxNor.Location = New System.Drawing.Point(224, 168)
        Me.GroupBoxNor.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxNor.Name = "GroupBoxNor"
        Me.GroupBoxNor.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxNor.Size = New System.Drawing.Size(208, 112)
        Me.GroupBoxNor.TabIndex = 21
        Me.GroupBoxNor.TabStop = False
        Me.GroupBoxNor.Text = "编程脉冲与超时(NOR)"
        '
        'nudTimeEraseNor
        '
        Me.nudTimeEraseNor.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudTimeEraseNor.Location = New System.Drawing.Point(132, 80)
        Me.nudTimeEraseNor.Margin = New System.Windows.Forms.Padding(2)
        Me.nudTimeEraseNor.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.nudTimeEraseNor.Name = "nudTimeEraseNor"
        Me.nudTimeEraseNor.Size = New System.Drawing.Size(56, 21)
        Me.nudTimeEraseNor.TabIndex = 22
        '
        'LabelTimeEraseNor
        '
        Me.LabelTimeEraseNor.AutoSize = True
        Me.LabelTimeEraseNor.Location = New System.Drawing.Point(8, 84)
        Me.LabelTimeEraseNor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTimeEraseNor.Name = "LabelTimeEraseNor"
        Me.LabelTimeEraseNor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTimeEraseNor.Size = New System.Drawing.Size(71, 12)
        Me.LabelTimeEraseNor.TabIndex = 21
        Me.LabelTimeEraseNor.Text = "擦除超时(S)"
        Me.LabelTimeEraseNor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudTimeoutNor
        '
        Me.nudTimeoutNor.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudTimeoutNor.Location = New System.Drawing.Point(132, 50)
        Me.nudTimeoutNor.Margin = New System.Windows.Forms.Padding(2)
        Me.nudTimeoutNor.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudTimeoutNor.Name = "nudTimeoutNor"
        Me.nudTimeoutNor.Size = New System.Drawing.Size(56, 21)
        Me.nudTimeoutNor.TabIndex = 14
        '
        'LabelTimeoutNor
        '
        Me.LabelTimeoutNor.AutoSize = True
        Me.LabelTimeoutNor.Location = New System.Drawing.Point(8, 54)
        Me.LabelTimeoutNor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelTimeoutNor.Name = "LabelTimeoutNor"
        Me.LabelTimeoutNor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelTimeoutNor.Size = New System.Drawing.Size(77, 12)
        Me.LabelTimeoutNor.TabIndex = 13
        Me.LabelTimeoutNor.Text = "编程超时(uS)"
        Me.LabelTimeoutNor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'nudPulseNor
        '
        Me.nudPulseNor.Increment = New Decimal(New Integer() {20, 0, 0, 0})
        Me.nudPulseNor.Location = New System.Drawing.Point(132, 20)
        Me.nudPulseNor.Margin = New System.Windows.Forms.Padding(2)
        Me.nudPulseNor.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.nudPulseNor.Name = "nudPulseNor"
        Me.nudPulseNor.Size = New System.Drawing.Size(56, 21)
        Me.nudPulseNor.TabIndex = 12
        '
        'LabelPulseNor
        '
        Me.LabelPulseNor.AutoSize = True
        Me.LabelPulseNor.Location = New System.Drawing.Point(8, 26)
        Me.LabelPulseNor.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelPulseNor.Name = "LabelPulseNor"
        Me.LabelPulseNor.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPulseNor.Size = New System.Drawing.Size(77, 12)
        Me.LabelPulseNor.TabIndex = 11
        Me.LabelPulseNor.Text = "编程脉冲(nS)"
        Me.LabelPulseNor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBoxVol
        '
        Me.GroupBoxVol.Controls.Add(Me.nudOverCurrent)
        Me.GroupBoxVol.Controls.Add(Me.LabelOvercurrent)
        Me.GroupBoxVol.Controls.Add(Me.nudVpp)
        Me.GroupBoxVol.Controls.Add(Me.LabelVPP)
        Me.GroupBoxVol.Controls.Add(Me.nudVccio)
        Me.GroupBoxVol.Controls.Add(Me.LabelVCCIO)
        Me.GroupBoxVol.Controls.Add(Me.nudVccq)
        Me.GroupBoxVol.Controls.Add(Me.LabelVCCQ)
        Me.GroupBoxVol.Controls.Add(Me.nudVcc)
        Me.GroupBoxVol.Controls.Add(Me.LabelVCC)
        Me.GroupBoxVol.Location = New System.Drawing.Point(8, 40)
        Me.GroupBoxVol.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBoxVol.Name = "GroupBoxVol"
        Me.GroupBoxVol.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBoxVol.Size = New System.Drawing.Size(208, 176)
        Me.GroupBoxVol.TabIndex = 1
        Me.GroupBoxVol.TabStop = False
        Me.GroupBoxVol.Text = "编程电压"
        '
        'nudOverCurrent
        '
        Me.nudOverCurrent.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nudOverCurrent.Location = New System.Drawing.Point(132, 140)
        Me.nudOverCurrent.Margin = New System.Windows.Forms.Padding(2)
        Me.nudOverCurrent.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.nudOverCurrent.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudOverCurrent.Name = "nudOverCurrent"
        Me.nudOverCurrent.Size = New System.Drawing.Size(56, 21)
        Me.nudOverCurrent.TabIndex = 20
        Me.nudOverCurrent.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'LabelOvercurrent
        '
        Me.LabelOvercurrent.AutoSize = True
        Me.LabelOvercurrent.Location = New System.Drawing.Point(8, 144)
        Me.LabelOvercurrent.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelOvercurrent.Name = "LabelOvercurrent"
        Me.LabelOvercurrent.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelOvercurrent.Size = New System.Drawing.Size(77, 12)
        Me.LabelOvercurrent.TabIndex = 19
        Me.LabelOvercurrent.Text = "过流保护(mA)"
        '
        'nudVpp
        '
        Me.nudVpp.DecimalPlaces = 2
        Me.nudVpp.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVpp.Location = New System.Drawing.Point(132, 110)
        Me.nudVpp.Margin = New System.Windows.Forms.Padding(2)
        Me.nudVpp.Maximum = New Decimal(New Integer() {125, 0, 0, 65536})
        Me.nudVpp.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.nudVpp.Name = "nudVpp"
        Me.nudVpp.Size = New System.Drawing.Size(56, 21)
        Me.nudVpp.TabIndex = 18
        Me.nudVpp.Value = New Decimal(New Integer() {1200, 0, 0, 131072})
        '
        'LabelVPP
        '
        Me.LabelVPP.AutoSize = True
        Me.LabelVPP.Location = New System.Drawing.Point(8, 114)
        Me.LabelVPP.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVPP.Name = "LabelVPP"
        Me.LabelVPP.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelVPP.Size = New System.Drawing.Size(71, 12)
        Me.LabelVPP.TabIndex = 17
        Me.LabelVPP.Text = "VPP 电压(V)"
        '
        'nudVccio
        '
        Me.nudVccio.DecimalPlaces = 2
        Me.nudVccio.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVccio.Location = New System.Drawing.Point(132, 80)
        Me.nudVccio.Margin = New System.Windows.Forms.Padding(2)
        Me.nudVccio.Maximum = New Decimal(New Integer() {36, 0, 0, 65536})
        Me.nudVccio.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.nudVccio.Name = "nudVccio"
        Me.nudVccio.Size = New System.Drawing.Size(56, 21)
        Me.nudVccio.TabIndex = 16
        Me.nudVccio.Value = New Decimal(New Integer() {300, 0, 0, 131072})
        '
        'LabelVCCIO
        '
        Me.LabelVCCIO.AutoSize = True
        Me.LabelVCCIO.Location = New System.Drawing.Point(8, 84)
        Me.LabelVCCIO.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVCCIO.Name = "LabelVCCIO"
        Me.LabelVCCIO.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelVCCIO.Size = New System.Drawing.Size(83, 12)
        Me.LabelVCCIO.TabIndex = 15
        Me.LabelVCCIO.Text = "VCCIO 电压(V)"
        '
        'nudVccq
        '
        Me.nudVccq.DecimalPlaces = 2
        Me.nudVccq.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVccq.Location = New System.Drawing.Point(132, 50)
        Me.nudVccq.Margin = New System.Windows.Forms.Padding(2)
        Me.nudVccq.Maximum = New Decimal(New Integer() {36, 0, 0, 65536})
        Me.nudVccq.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.nudVccq.Name = "nudVccq"
        Me.nudVccq.Size = New System.Drawing.Size(56, 21)
        Me.nudVccq.TabIndex = 14
        Me.nudVccq.Value = New Decimal(New Integer() {300, 0, 0, 131072})
        '
        'LabelVCCQ
        '
        Me.LabelVCCQ.AutoSize = True
        Me.LabelVCCQ.Location = New System.Drawing.Point(8, 54)
        Me.LabelVCCQ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVCCQ.Name = "LabelVCCQ"
        Me.LabelVCCQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelVCCQ.Size = New System.Drawing.Size(77, 12)
        Me.LabelVCCQ.TabIndex = 13
        Me.LabelVCCQ.Text = "VCCQ 电压(V)"
        '
        'nudVcc
        '
        Me.nudVcc.DecimalPlaces = 2
        Me.nudVcc.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.nudVcc.Location = New System.Drawing.Point(132, 20)
        Me.nudVcc.Margin = New System.Windows.Forms.Padding(2)
        Me.nudVcc.Maximum = New Decimal(New Integer() {36, 0, 0, 65536})
        Me.nudVcc.Minimum = New Decimal(New Integer() {12, 0, 0, 65536})
        Me.nudVcc.Name = "nudVcc"
        Me.nudVcc.Size = New System.Drawing.Size(56, 21)
        Me.nudVcc.TabIndex = 12
        Me.nudVcc.Value = New Decimal(New Integer() {300, 0, 0, 131072})
        '
        'LabelVCC
        '
        Me.LabelVCC.AutoSize = True
        Me.LabelVCC.Location = New System.Drawing.Point(8, 24)
        Me.LabelVCC.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.LabelVCC.Name = "LabelVCC"
        Me.LabelVCC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelVCC.Size = New System.Drawing.Size(71, 12)
        Me.LabelVCC.TabIndex = 11
        Me.LabelVCC.Text = "VCC 电压(V)"
        '
        'TabControlOptions
        '
        Me.TabControlOptions.Controls.Add(Me.TabPageParameters)
        Me.TabControlOptions.Controls.Add(Me.TabPageBuffer)
        Me.TabControlOptions.Controls.Add(Me.TabPageStats)
        Me.TabControlOptions.Controls.Add(Me.TabPageMass)
        Me.TabControlOptions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlOptions.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TabControlOptions.HotTrack = True
        Me.TabControlOptions.ItemSize = New System.Drawing.Size(30, 20)
        Me.TabControlOptions.Location = New System.Drawing.Point(8, 8)
        Me.TabControlOptions.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlOptions.Multiline = True
        Me.TabControlOptions.Name = "TabControlOptions"
        Me.TabControlOptions.SelectedIndex = 0
        Me.TabControlOptions.Size = New System.Drawing.Size(448, 386)
        Me.TabControlOptions.TabIndex = 11
        '
        'ButtonCancel
        '
        Me.ButtonCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(368, 400)
        Me.ButtonCancel.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 24)
        Me.ButtonCancel.TabIndex = 14
        Me.ButtonCancel.Text = "取消(&X)"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonDefault
        '
        Me.ButtonDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonDefault.Location = New System.Drawing.Point(272, 400)
        Me.ButtonDefault.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonDefault.Name = "ButtonDefault"
        Me.ButtonDefault.Size = New System.Drawing.Size(88, 24)
        Me.ButtonDefault.TabIndex = 13
        Me.ButtonDefault.Text = "默认(&D)"
        Me.ButtonDefault.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(176, 400)
        Me.ButtonOk.Margin = New System.Windows.Forms.Padding(2)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(88, 24)
        Me.ButtonOk.TabIndex = 12
        Me.ButtonOk.Text = "确定(&O)"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'FormOption
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(464, 429)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ButtonDefault)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.TabControlOptions)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOption"
        Me.Padding = New System.Windows.Forms.Padding(8, 8, 8, 35)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "设置选项"
        Me.TabPageMass.ResumeLayout(False)
        Me.TabPageMass.PerformLayout()
        Me.GroupBoxLogPath.ResumeLayout(False)
        Me.GroupBoxLogPath.PerformLayout()
        Me.GroupBoxAutoPlant.ResumeLayout(False)
        Me.GroupBoxAutoPlant.PerformLayout()
        Me.GroupBoxStartMass.ResumeLayout(False)
        Me.GroupBoxStartMass.PerformLayout()
        CType(Me.nudStartByWait, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageStats.ResumeLayout(False)
        Me.TabPageStats.PerformLayout()
        Me.GroupBoxCurrentStats.ResumeLayout(False)
        Me.GroupBoxCurrentStats.PerformLayout()
        Me.GroupBoxStatsInfo.ResumeLayout(False)
        Me.GroupBoxMaxStats.ResumeLayout(False)
        Me.GroupBoxMaxStats.PerformLayout()
        CType(Me.nudMaxSuccess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMaxFalure, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBuffer.ResumeLayout(False)
        Me.GroupBoxCheckSum.ResumeLayout(False)
        Me.GroupBoxCheckSum.PerformLayout()
        Me.GroupBoxBuffer.ResumeLayout(False)
        Me.GroupBoxBuffer.PerformLayout()
        Me.TabPageParameters.ResumeLayout(False)
        Me.TabPageParameters.PerformLayout()
        Me.GroupBoxAlarm.ResumeLayout(False)
        Me.GroupBoxAlarm.PerformLayout()
        Me.GroupBoxSram.ResumeLayout(False)
        Me.GroupBoxSram.PerformLayout()
        CType(Me.nudPulseSram, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxNand.ResumeLayout(False)
        Me.GroupBoxNand.PerformLayout()
        CType(Me.nudTimeEraseNand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPulseNand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimeoutNand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxNor.ResumeLayout(False)
        Me.GroupBoxNor.PerformLayout()
        CType(Me.nudTimeEraseNor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudTimeoutNor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPulseNor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxVol.ResumeLayout(False)
        Me.GroupBoxVol.PerformLayout()
        CType(Me.nudOverCurrent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVpp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVccio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVccq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudVcc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlOptions.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPageMass As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxAutoPlant As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButtonReportFormAuto As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonReportToAuto As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxStartMass As System.Windows.Forms.GroupBox
    Friend WithEvents nudStartByWait As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButtonStartByButton As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxStartByWait As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButtonStartByTouched As System.Windows.Forms.RadioButton
    Friend WithEvents TabPageStats As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxCurrentStats As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxTimes As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxFalure As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSuccess As System.Windows.Forms.TextBox
    Friend WithEvents LabelTimes As System.Windows.Forms.Label
    Friend WithEvents ButtonResetAll As System.Windows.Forms.Button
    Friend WithEvents ButtonReset As System.Windows.Forms.Button
    Friend WithEvents LabelFalure As System.Windows.Forms.Label
    Friend WithEvents LabelSuccess As System.Windows.Forms.Label
    Friend WithEvents GroupBoxStatsInfo As System.Windows.Forms.GroupBox
    Friend WithEvents TreeViewStatsInfo As System.Windows.Forms.TreeView
    Friend WithEvents GroupBoxMaxStats As System.Windows.Forms.GroupBox
    Friend WithEvents nudMaxSuccess As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudMaxFalure As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelMaxFalure As System.Windows.Forms.Label
    Friend WithEvents LabelMaxSuccess As System.Windows.Forms.Label
    Friend WithEvents TabPageBuffer As System.Windows.Forms.TabPage
    Friend WithEvents ComboBoxChecksum As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxBuffer As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxClearBufferClose As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxClearBufferSelect As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageParameters As System.Windows.Forms.TabPage
    Friend WithEvents GroupBoxSram As System.Windows.Forms.GroupBox
    Friend WithEvents nudPulseSram As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPulseSram As System.Windows.Forms.Label
    Friend WithEvents GroupBoxNand As System.Windows.Forms.GroupBox
    Friend WithEvents nudTimeEraseNand As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelTimeoutNand As System.Windows.Forms.Label
    Friend WithEvents LabelTimeEraseNand As System.Windows.Forms.Label
    Friend WithEvents LabelPulseNand As System.Windows.Forms.Label
    Friend WithEvents nudPulseNand As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudTimeoutNand As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBoxNor As System.Windows.Forms.GroupBox
    Friend WithEvents nudTimeEraseNor As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelTimeEraseNor As System.Windows.Forms.Label
    Friend WithEvents nudTimeoutNor As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelTimeoutNor As System.Windows.Forms.Label
    Friend WithEvents nudPulseNor As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelPulseNor As System.Windows.Forms.Label
    Friend WithEvents GroupBoxVol As System.Windows.Forms.GroupBox
    Friend WithEvents nudOverCurrent As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelOvercurrent As System.Windows.Forms.Label
    Friend WithEvents nudVpp As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelVPP As System.Windows.Forms.Label
    Friend WithEvents nudVccio As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelVCCIO As System.Windows.Forms.Label
    Friend WithEvents nudVccq As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelVCCQ As System.Windows.Forms.Label
    Friend WithEvents nudVcc As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelVCC As System.Windows.Forms.Label
    Friend WithEvents TabControlOptions As System.Windows.Forms.TabControl
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonDefault As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents LabelStartByWait As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCheckSum As System.Windows.Forms.GroupBox
    Friend WithEvents LabelCheckSumAlgo As System.Windows.Forms.Label
    Friend WithEvents ComboBoxNoneChecksumBigBuffer As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxNoneChecksumBigBuffer As System.Windows.Forms.CheckBox
    Friend WithEvents LabelVol As System.Windows.Forms.Label
    Friend WithEvents LabelStats As System.Windows.Forms.Label
    Friend WithEvents LabelBuffer As System.Windows.Forms.Label
    Friend WithEvents LabelMass As System.Windows.Forms.Label
    Friend WithEvents GroupBoxLogPath As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxBeep As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxCheckTouch As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxBufferPath As System.Windows.Forms.TextBox
    Friend WithEvents ButtonBufferPath As System.Windows.Forms.Button
    Friend WithEvents CheckBoxCheckShort As System.Windows.Forms.CheckBox
    Friend WithEvents ButtonLogPath As System.Windows.Forms.Button
    Friend WithEvents TextBoxLogPath As System.Windows.Forms.TextBox
    Friend WithEvents LabelBufferPath As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents CheckBoxCalcCheckSumAfterEdit As System.Windows.Forms.CheckBox
End Class
