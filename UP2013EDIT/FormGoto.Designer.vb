<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormGoto
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.RadioButtonOct = New System.Windows.Forms.RadioButton()
        Me.RadioButtonDec = New System.Windows.Forms.RadioButton()
        Me.RadioButtonHex = New System.Windows.Forms.RadioButton()
        Me.TextBoxGoto = New System.Windows.Forms.TextBox()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.LabelGoto = New System.Windows.Forms.Label()
        Me.SuspendLayout
        '
        'RadioButtonOct
        '
        Me.RadioButtonOct.AutoSize = true
        Me.RadioButtonOct.Location = New System.Drawing.Point(16, 112)
        Me.RadioButtonOct.Name = "RadioButtonOct"
        Me.RadioButtonOct.Size = New System.Drawing.Size(77, 16)
        Me.RadioButtonOct.TabIndex = 3
        Me.RadioButtonOct.Text = "八进制(&O)"
        Me.RadioButtonOct.UseVisualStyleBackColor = true
        '
        'RadioButtonDec
        '
        Me.RadioButtonDec.AutoSize = true
        Me.RadioButtonDec.Location = New System.Drawing.Point(16, 88)
        Me.RadioButtonDec.Name = "RadioButtonDec"
        Me.RadioButtonDec.Size = New System.Drawing.Size(77, 16)
        Me.RadioButtonDec.TabIndex = 2
        Me.RadioButtonDec.Text = "十进制(&D)"
        Me.RadioButtonDec.UseVisualStyleBackColor = true
        '
        'RadioButtonHex
        '
        Me.RadioButtonHex.AutoSize = true
        Me.RadioButtonHex.Checked = true
        Me.RadioButtonHex.Location = New System.Drawing.Point(16, 64)
        Me.RadioButtonHex.Name = "RadioButtonHex"
        Me.RadioButtonHex.Size = New System.Drawing.Size(89, 16)
        Me.RadioButtonHex.TabIndex = 1
        Me.RadioButtonHex.TabStop = true
        Me.RadioButtonHex.Text = "十六进制(&H)"
        Me.RadioButtonHex.UseVisualStyleBackColor = true
        '
        'TextBoxGoto
        '
        Me.TextBoxGoto.Location = New System.Drawing.Point(16, 32)
        Me.TextBoxGoto.Name = "TextBoxGoto"
        Me.TextBoxGoto.Size = New System.Drawing.Size(344, 21)
        Me.TextBoxGoto.TabIndex = 0
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(176, 104)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(88, 24)
        Me.ButtonOk.TabIndex = 4
        Me.ButtonOk.Text = "确定(&O)"
        Me.ButtonOk.UseVisualStyleBackColor = true
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(272, 104)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 24)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "取消(&C)"
        Me.ButtonCancel.UseVisualStyleBackColor = true
        '
        'LabelGoto
        '
        Me.LabelGoto.AutoSize = true
        Me.LabelGoto.Location = New System.Drawing.Point(16, 16)
        Me.LabelGoto.Name = "LabelGoto"
        Me.LabelGoto.Size = New System.Drawing.Size(29, 12)
        Me.LabelGoto.TabIndex = 22
        Me.LabelGoto.Text = "地址"
        '
        'FormGoto
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(374, 141)
        Me.Controls.Add(Me.RadioButtonOct)
        Me.Controls.Add(Me.RadioButtonDec)
        Me.Controls.Add(Me.RadioButtonHex)
        Me.Controls.Add(Me.TextBoxGoto)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.LabelGoto)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormGoto"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "跳到指定地址"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
    Friend WithEvents RadioButtonOct As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonDec As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonHex As System.Windows.Forms.RadioButton
    Friend WithEvents TextBoxGoto As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents LabelGoto As System.Windows.Forms.Label
End Class
