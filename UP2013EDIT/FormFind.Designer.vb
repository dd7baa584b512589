<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFind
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
        Me.ButtonOk = New System.Windows.Forms.Button
        Me.ButtonCancel = New System.Windows.Forms.Button
        Me.LabelSearch = New System.Windows.Forms.Label
        Me.TextBoxSearch = New System.Windows.Forms.TextBox
        Me.RadioButtonHex = New System.Windows.Forms.RadioButton
        Me.RadioButtonStr = New System.Windows.Forms.RadioButton
        Me.CheckBoxDown = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(176, 104)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(88, 24)
        Me.ButtonOk.TabIndex = 3
        Me.ButtonOk.Text = "确定(&O)"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(272, 104)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 24)
        Me.ButtonCancel.TabIndex = 4
        Me.ButtonCancel.Text = "取消(&C)"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'LabelSearch
        '
        Me.LabelSearch.AutoSize = True
        Me.LabelSearch.Location = New System.Drawing.Point(16, 16)
        Me.LabelSearch.Name = "LabelSearch"
        Me.LabelSearch.Size = New System.Drawing.Size(53, 12)
        Me.LabelSearch.TabIndex = 9
        Me.LabelSearch.Text = "查找数据"
        '
        'TextBoxSearch
        '
        Me.TextBoxSearch.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxSearch.Name = "TextBoxSearch"
        Me.TextBoxSearch.Size = New System.Drawing.Size(344, 21)
        Me.TextBoxSearch.TabIndex = 0
        '
        'RadioButtonHex
        '
        Me.RadioButtonHex.AutoSize = True
        Me.RadioButtonHex.Checked = True
        Me.RadioButtonHex.Location = New System.Drawing.Point(16, 64)
        Me.RadioButtonHex.Name = "RadioButtonHex"
        Me.RadioButtonHex.Size = New System.Drawing.Size(89, 16)
        Me.RadioButtonHex.TabIndex = 1
        Me.RadioButtonHex.TabStop = True
        Me.RadioButtonHex.Text = "十六进制(&H)"
        Me.RadioButtonHex.UseVisualStyleBackColor = True
        '
        'RadioButtonStr
        '
        Me.RadioButtonStr.AutoSize = True
        Me.RadioButtonStr.Location = New System.Drawing.Point(16, 88)
        Me.RadioButtonStr.Name = "RadioButtonStr"
        Me.RadioButtonStr.Size = New System.Drawing.Size(77, 16)
        Me.RadioButtonStr.TabIndex = 2
        Me.RadioButtonStr.Text = "字符串(&S)"
        Me.RadioButtonStr.UseVisualStyleBackColor = True
        '
        'CheckBoxDown
        '
        Me.CheckBoxDown.AutoSize = True
        Me.CheckBoxDown.Location = New System.Drawing.Point(16, 112)
        Me.CheckBoxDown.Name = "CheckBoxDown"
        Me.CheckBoxDown.Size = New System.Drawing.Size(60, 16)
        Me.CheckBoxDown.TabIndex = 10
        Me.CheckBoxDown.Text = "往后找"
        Me.CheckBoxDown.UseVisualStyleBackColor = True
        '
        'FormFind
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(374, 141)
        Me.Controls.Add(Me.CheckBoxDown)
        Me.Controls.Add(Me.RadioButtonStr)
        Me.Controls.Add(Me.RadioButtonHex)
        Me.Controls.Add(Me.TextBoxSearch)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.LabelSearch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormFind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "查找"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents LabelSearch As System.Windows.Forms.Label
    Friend WithEvents TextBoxSearch As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonHex As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonStr As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBoxDown As System.Windows.Forms.CheckBox
End Class
