<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeb17Header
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
        Me.chkA = New System.Windows.Forms.CheckBox()
        Me.chkB = New System.Windows.Forms.CheckBox()
        Me.panB = New System.Windows.Forms.Panel()
        Me.panB3 = New System.Windows.Forms.Panel()
        Me.dubB3 = New System.Windows.Forms.DomainUpDown()
        Me.dateB3 = New System.Windows.Forms.DateTimePicker()
        Me.rdoB3 = New System.Windows.Forms.RadioButton()
        Me.panB2 = New System.Windows.Forms.Panel()
        Me.comB2 = New System.Windows.Forms.ComboBox()
        Me.txtB2 = New System.Windows.Forms.TextBox()
        Me.rdoB2 = New System.Windows.Forms.RadioButton()
        Me.rdoB1 = New System.Windows.Forms.RadioButton()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.panB.SuspendLayout()
        Me.panB3.SuspendLayout()
        Me.panB2.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkA
        '
        Me.chkA.AutoSize = True
        Me.chkA.Checked = True
        Me.chkA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkA.Location = New System.Drawing.Point(13, 13)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(130, 16)
        Me.chkA.TabIndex = 0
        Me.chkA.Text = "HTTP 연결 유지(&K)"
        Me.chkA.UseVisualStyleBackColor = True
        '
        'chkB
        '
        Me.chkB.AutoSize = True
        Me.chkB.Location = New System.Drawing.Point(13, 45)
        Me.chkB.Name = "chkB"
        Me.chkB.Size = New System.Drawing.Size(128, 16)
        Me.chkB.TabIndex = 1
        Me.chkB.Text = "웹 콘텐츠 만료(&W):"
        Me.chkB.UseVisualStyleBackColor = True
        '
        'panB
        '
        Me.panB.Controls.Add(Me.panB3)
        Me.panB.Controls.Add(Me.rdoB3)
        Me.panB.Controls.Add(Me.panB2)
        Me.panB.Controls.Add(Me.rdoB2)
        Me.panB.Controls.Add(Me.rdoB1)
        Me.panB.Enabled = False
        Me.panB.Location = New System.Drawing.Point(13, 68)
        Me.panB.Name = "panB"
        Me.panB.Size = New System.Drawing.Size(387, 151)
        Me.panB.TabIndex = 2
        '
        'panB3
        '
        Me.panB3.Controls.Add(Me.dubB3)
        Me.panB3.Controls.Add(Me.dateB3)
        Me.panB3.Enabled = False
        Me.panB3.Location = New System.Drawing.Point(22, 108)
        Me.panB3.Name = "panB3"
        Me.panB3.Size = New System.Drawing.Size(357, 33)
        Me.panB3.TabIndex = 6
        '
        'dubB3
        '
        Me.dubB3.Items.Add("오전 12:00:00")
        Me.dubB3.Location = New System.Drawing.Point(226, 5)
        Me.dubB3.Name = "dubB3"
        Me.dubB3.Size = New System.Drawing.Size(120, 21)
        Me.dubB3.TabIndex = 1
        Me.dubB3.Text = "오전 12:00:00"
        '
        'dateB3
        '
        Me.dateB3.Location = New System.Drawing.Point(20, 5)
        Me.dateB3.Name = "dateB3"
        Me.dateB3.Size = New System.Drawing.Size(200, 21)
        Me.dateB3.TabIndex = 0
        '
        'rdoB3
        '
        Me.rdoB3.AutoSize = True
        Me.rdoB3.Location = New System.Drawing.Point(22, 87)
        Me.rdoB3.Name = "rdoB3"
        Me.rdoB3.Size = New System.Drawing.Size(203, 16)
        Me.rdoB3.TabIndex = 5
        Me.rdoB3.Text = "만료 날짜(UTC(협정 세계시))(&O)"
        Me.rdoB3.UseVisualStyleBackColor = True
        '
        'panB2
        '
        Me.panB2.Controls.Add(Me.comB2)
        Me.panB2.Controls.Add(Me.txtB2)
        Me.panB2.Enabled = False
        Me.panB2.Location = New System.Drawing.Point(22, 50)
        Me.panB2.Name = "panB2"
        Me.panB2.Size = New System.Drawing.Size(241, 31)
        Me.panB2.TabIndex = 4
        '
        'comB2
        '
        Me.comB2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comB2.FormattingEnabled = True
        Me.comB2.Items.AddRange(New Object() {"초", "분", "시간", "일"})
        Me.comB2.Location = New System.Drawing.Point(112, 3)
        Me.comB2.Name = "comB2"
        Me.comB2.Size = New System.Drawing.Size(121, 20)
        Me.comB2.TabIndex = 3
        '
        'txtB2
        '
        Me.txtB2.Location = New System.Drawing.Point(20, 3)
        Me.txtB2.Name = "txtB2"
        Me.txtB2.Size = New System.Drawing.Size(76, 21)
        Me.txtB2.TabIndex = 2
        Me.txtB2.Text = "1"
        '
        'rdoB2
        '
        Me.rdoB2.AutoSize = True
        Me.rdoB2.Location = New System.Drawing.Point(22, 31)
        Me.rdoB2.Name = "rdoB2"
        Me.rdoB2.Size = New System.Drawing.Size(93, 16)
        Me.rdoB2.TabIndex = 1
        Me.rdoB2.Text = "다음 이후(&A)"
        Me.rdoB2.UseVisualStyleBackColor = True
        '
        'rdoB1
        '
        Me.rdoB1.AutoSize = True
        Me.rdoB1.Checked = True
        Me.rdoB1.Location = New System.Drawing.Point(22, 4)
        Me.rdoB1.Name = "rdoB1"
        Me.rdoB1.Size = New System.Drawing.Size(88, 16)
        Me.rdoB1.TabIndex = 0
        Me.rdoB1.TabStop = True
        Me.rdoB1.Text = "즉시 만료(&I)"
        Me.rdoB1.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(306, 225)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 13
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(225, 225)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 12
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmWeb17Header
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(404, 262)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.panB)
        Me.Controls.Add(Me.chkB)
        Me.Controls.Add(Me.chkA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWeb17Header"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "일반적인 HTTP 응답 헤더 설정"
        Me.panB.ResumeLayout(False)
        Me.panB.PerformLayout()
        Me.panB3.ResumeLayout(False)
        Me.panB2.ResumeLayout(False)
        Me.panB2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkA As System.Windows.Forms.CheckBox
    Friend WithEvents chkB As System.Windows.Forms.CheckBox
    Friend WithEvents panB As System.Windows.Forms.Panel
    Friend WithEvents comB2 As System.Windows.Forms.ComboBox
    Friend WithEvents txtB2 As System.Windows.Forms.TextBox
    Friend WithEvents rdoB2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoB1 As System.Windows.Forms.RadioButton
    Friend WithEvents panB3 As System.Windows.Forms.Panel
    Friend WithEvents dubB3 As System.Windows.Forms.DomainUpDown
    Friend WithEvents dateB3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents rdoB3 As System.Windows.Forms.RadioButton
    Friend WithEvents panB2 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
