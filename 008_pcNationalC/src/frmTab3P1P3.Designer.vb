<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTab3P1P3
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
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.groupSQ = New System.Windows.Forms.GroupBox()
        Me.comValue = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.comKey = New System.Windows.Forms.ComboBox()
        Me.chkUse = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.groupSQ.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(13, 13)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(478, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "한국어(대한민국) - Microsoft 입력기(으)로"
        '
        'groupSQ
        '
        Me.groupSQ.Controls.Add(Me.comValue)
        Me.groupSQ.Controls.Add(Me.Label1)
        Me.groupSQ.Controls.Add(Me.comKey)
        Me.groupSQ.Location = New System.Drawing.Point(15, 37)
        Me.groupSQ.Name = "groupSQ"
        Me.groupSQ.Size = New System.Drawing.Size(395, 64)
        Me.groupSQ.TabIndex = 1
        Me.groupSQ.TabStop = False
        '
        'comValue
        '
        Me.comValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comValue.FormattingEnabled = True
        Me.comValue.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "~", "억음 악센트 기호"})
        Me.comValue.Location = New System.Drawing.Point(216, 30)
        Me.comValue.Name = "comValue"
        Me.comValue.Size = New System.Drawing.Size(161, 20)
        Me.comValue.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(171, 33)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "키(&K):"
        '
        'comKey
        '
        Me.comKey.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comKey.FormattingEnabled = True
        Me.comKey.Items.AddRange(New Object() {"<Ctrl> 키", "<Ctrl+Shift>", "왼쪽 Alt+Shift"})
        Me.comKey.Location = New System.Drawing.Point(26, 30)
        Me.comKey.Name = "comKey"
        Me.comKey.Size = New System.Drawing.Size(121, 20)
        Me.comKey.TabIndex = 0
        '
        'chkUse
        '
        Me.chkUse.Location = New System.Drawing.Point(27, 36)
        Me.chkUse.Name = "chkUse"
        Me.chkUse.Size = New System.Drawing.Size(143, 24)
        Me.chkUse.TabIndex = 2
        Me.chkUse.Text = "키 시퀀스 사용(&E)"
        Me.chkUse.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(416, 78)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(416, 49)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmTab3P1P3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(505, 113)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.chkUse)
        Me.Controls.Add(Me.groupSQ)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTab3P1P3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "키 시퀀스 변경"
        Me.groupSQ.ResumeLayout(False)
        Me.groupSQ.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents groupSQ As System.Windows.Forms.GroupBox
    Friend WithEvents comKey As System.Windows.Forms.ComboBox
    Friend WithEvents chkUse As System.Windows.Forms.CheckBox
    Friend WithEvents comValue As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
