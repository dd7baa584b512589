<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFill
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelStart = New System.Windows.Forms.Label()
        Me.ComboBoxStart = New System.Windows.Forms.ComboBox()
        Me.ComboBoxEnd = New System.Windows.Forms.ComboBox()
        Me.LabelEnd = New System.Windows.Forms.Label()
        Me.ComboBoxFill = New System.Windows.Forms.ComboBox()
        Me.LabelFill = New System.Windows.Forms.Label()
        Me.ButtonCancel = New System.Windows.Forms.Button()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.CheckBoxRndFill = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'LabelStart
        '
        Me.LabelStart.AutoSize = True
        Me.LabelStart.Location = New System.Drawing.Point(16, 16)
        Me.LabelStart.Name = "LabelStart"
        Me.LabelStart.Size = New System.Drawing.Size(83, 12)
        Me.LabelStart.TabIndex = 0
        Me.LabelStart.Text = "开始地址(HEX)"
        '
        'ComboBoxStart
        '
        Me.ComboBoxStart.FormattingEnabled = True
        Me.ComboBoxStart.Items.AddRange(New Object() {"0"})
        Me.ComboBoxStart.Location = New System.Drawing.Point(16, 32)
        Me.ComboBoxStart.Name = "ComboBoxStart"
        Me.ComboBoxStart.Size = New System.Drawing.Size(184, 20)
        Me.ComboBoxStart.TabIndex = 2
        '
        'ComboBoxEnd
        '
        Me.ComboBoxEnd.FormattingEnabled = True
        Me.ComboBoxEnd.Location = New System.Drawing.Point(16, 80)
        Me.ComboBoxEnd.Name = "ComboBoxEnd"
        Me.ComboBoxEnd.Size = New System.Drawing.Size(184, 20)
        Me.ComboBoxEnd.TabIndex = 3
        '
        'LabelEnd
        '
        Me.LabelEnd.AutoSize = True
        Me.LabelEnd.Location = New System.Drawing.Point(16, 64)
        Me.LabelEnd.Name = "LabelEnd"
        Me.LabelEnd.Size = New System.Drawing.Size(83, 12)
        Me.LabelEnd.TabIndex = 2
        Me.LabelEnd.Text = "结束地址(HEX)"
        '
        'ComboBoxFill
        '
        Me.ComboBoxFill.FormattingEnabled = True
        Me.ComboBoxFill.Items.AddRange(New Object() {"00", "FF", "A5"})
        Me.ComboBoxFill.Location = New System.Drawing.Point(216, 80)
        Me.ComboBoxFill.Name = "ComboBoxFill"
        Me.ComboBoxFill.Size = New System.Drawing.Size(184, 20)
        Me.ComboBoxFill.TabIndex = 0
        '
        'LabelFill
        '
        Me.LabelFill.AutoSize = True
        Me.LabelFill.Location = New System.Drawing.Point(216, 64)
        Me.LabelFill.Name = "LabelFill"
        Me.LabelFill.Size = New System.Drawing.Size(83, 12)
        Me.LabelFill.TabIndex = 4
        Me.LabelFill.Text = "填充数据(HEX)"
        '
        'ButtonCancel
        '
        Me.ButtonCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancel.Location = New System.Drawing.Point(312, 112)
        Me.ButtonCancel.Name = "ButtonCancel"
        Me.ButtonCancel.Size = New System.Drawing.Size(88, 24)
        Me.ButtonCancel.TabIndex = 5
        Me.ButtonCancel.Text = "取消(&C)"
        Me.ButtonCancel.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Location = New System.Drawing.Point(216, 112)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(88, 24)
        Me.ButtonOk.TabIndex = 4
        Me.ButtonOk.Text = "确定(&O)"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'CheckBoxRndFill
        '
        Me.CheckBoxRndFill.AutoSize = True
        Me.CheckBoxRndFill.Location = New System.Drawing.Point(216, 32)
        Me.CheckBoxRndFill.Name = "CheckBoxRndFill"
        Me.CheckBoxRndFill.Size = New System.Drawing.Size(90, 16)
        Me.CheckBoxRndFill.TabIndex = 1
        Me.CheckBoxRndFill.Text = "随机填充(&R)"
        Me.CheckBoxRndFill.UseVisualStyleBackColor = True
        '
        'FormFill
        '
        Me.AcceptButton = Me.ButtonOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancel
        Me.ClientSize = New System.Drawing.Size(414, 144)
        Me.Controls.Add(Me.CheckBoxRndFill)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonCancel)
        Me.Controls.Add(Me.ComboBoxFill)
        Me.Controls.Add(Me.LabelFill)
        Me.Controls.Add(Me.ComboBoxEnd)
        Me.Controls.Add(Me.LabelEnd)
        Me.Controls.Add(Me.ComboBoxStart)
        Me.Controls.Add(Me.LabelStart)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FormFill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "填充数据"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelStart As System.Windows.Forms.Label
    Friend WithEvents ComboBoxStart As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxEnd As System.Windows.Forms.ComboBox
    Friend WithEvents LabelEnd As System.Windows.Forms.Label
    Friend WithEvents ComboBoxFill As System.Windows.Forms.ComboBox
    Friend WithEvents LabelFill As System.Windows.Forms.Label
    Friend WithEvents ButtonCancel As System.Windows.Forms.Button
    Friend WithEvents ButtonOk As System.Windows.Forms.Button
    Friend WithEvents CheckBoxRndFill As System.Windows.Forms.CheckBox
End Class
