<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTab3P1P3B
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoL1 = New System.Windows.Forms.RadioButton
        Me.rdoL2 = New System.Windows.Forms.RadioButton
        Me.rdoL3 = New System.Windows.Forms.RadioButton
        Me.rdoL4 = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoR4 = New System.Windows.Forms.RadioButton
        Me.rdoR3 = New System.Windows.Forms.RadioButton
        Me.rdoR2 = New System.Windows.Forms.RadioButton
        Me.rdoR1 = New System.Windows.Forms.RadioButton
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoL4)
        Me.GroupBox1.Controls.Add(Me.rdoL3)
        Me.GroupBox1.Controls.Add(Me.rdoL2)
        Me.GroupBox1.Controls.Add(Me.rdoL1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(181, 127)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "입력 언어 전환"
        '
        'rdoL1
        '
        Me.rdoL1.AutoSize = True
        Me.rdoL1.Location = New System.Drawing.Point(17, 21)
        Me.rdoL1.Name = "rdoL1"
        Me.rdoL1.Size = New System.Drawing.Size(118, 16)
        Me.rdoL1.TabIndex = 0
        Me.rdoL1.TabStop = True
        Me.rdoL1.Text = "할당되지 않음(&N)"
        Me.rdoL1.UseVisualStyleBackColor = True
        '
        'rdoL2
        '
        Me.rdoL2.AutoSize = True
        Me.rdoL2.Location = New System.Drawing.Point(17, 46)
        Me.rdoL2.Name = "rdoL2"
        Me.rdoL2.Size = New System.Drawing.Size(91, 16)
        Me.rdoL2.TabIndex = 1
        Me.rdoL2.TabStop = True
        Me.rdoL2.Text = "Ctrl+Shift(&C)"
        Me.rdoL2.UseVisualStyleBackColor = True
        '
        'rdoL3
        '
        Me.rdoL3.AutoSize = True
        Me.rdoL3.Location = New System.Drawing.Point(17, 71)
        Me.rdoL3.Name = "rdoL3"
        Me.rdoL3.Size = New System.Drawing.Size(112, 16)
        Me.rdoL3.TabIndex = 2
        Me.rdoL3.TabStop = True
        Me.rdoL3.Text = "왼쪽 Alt+Shift(&L)"
        Me.rdoL3.UseVisualStyleBackColor = True
        '
        'rdoL4
        '
        Me.rdoL4.AutoSize = True
        Me.rdoL4.Location = New System.Drawing.Point(17, 96)
        Me.rdoL4.Name = "rdoL4"
        Me.rdoL4.Size = New System.Drawing.Size(148, 16)
        Me.rdoL4.TabIndex = 3
        Me.rdoL4.TabStop = True
        Me.rdoL4.Text = "억음 악센트 기호(`)(&G)"
        Me.rdoL4.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoR4)
        Me.GroupBox2.Controls.Add(Me.rdoR3)
        Me.GroupBox2.Controls.Add(Me.rdoR2)
        Me.GroupBox2.Controls.Add(Me.rdoR1)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Location = New System.Drawing.Point(204, 13)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(181, 127)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "자판 배열 전환"
        '
        'rdoR4
        '
        Me.rdoR4.AutoSize = True
        Me.rdoR4.Location = New System.Drawing.Point(17, 96)
        Me.rdoR4.Name = "rdoR4"
        Me.rdoR4.Size = New System.Drawing.Size(147, 16)
        Me.rdoR4.TabIndex = 3
        Me.rdoR4.TabStop = True
        Me.rdoR4.Text = "억음 악센트 기호(`)(&R)"
        Me.rdoR4.UseVisualStyleBackColor = True
        '
        'rdoR3
        '
        Me.rdoR3.AutoSize = True
        Me.rdoR3.Location = New System.Drawing.Point(17, 71)
        Me.rdoR3.Name = "rdoR3"
        Me.rdoR3.Size = New System.Drawing.Size(112, 16)
        Me.rdoR3.TabIndex = 2
        Me.rdoR3.TabStop = True
        Me.rdoR3.Text = "왼쪽 Alt+Shift(&F)"
        Me.rdoR3.UseVisualStyleBackColor = True
        '
        'rdoR2
        '
        Me.rdoR2.AutoSize = True
        Me.rdoR2.Location = New System.Drawing.Point(17, 46)
        Me.rdoR2.Name = "rdoR2"
        Me.rdoR2.Size = New System.Drawing.Size(90, 16)
        Me.rdoR2.TabIndex = 1
        Me.rdoR2.TabStop = True
        Me.rdoR2.Text = "Ctrl+Shift(&T)"
        Me.rdoR2.UseVisualStyleBackColor = True
        '
        'rdoR1
        '
        Me.rdoR1.AutoSize = True
        Me.rdoR1.Location = New System.Drawing.Point(17, 21)
        Me.rdoR1.Name = "rdoR1"
        Me.rdoR1.Size = New System.Drawing.Size(118, 16)
        Me.rdoR1.TabIndex = 0
        Me.rdoR1.TabStop = True
        Me.rdoR1.Text = "할당되지 않음(&O)"
        Me.rdoR1.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(391, 113)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(391, 84)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmTab3P1P3B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 148)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTab3P1P3B"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "키 시퀀스 변경"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoL4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoL3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoL2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoL1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoR4 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoR3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoR2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoR1 As System.Windows.Forms.RadioButton
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
