<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmP3Restart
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtA2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.chkA2 = New System.Windows.Forms.CheckBox()
        Me.chkA1 = New System.Windows.Forms.CheckBox()
        Me.comOS = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkDump = New System.Windows.Forms.CheckBox()
        Me.comDump = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtDumpFile = New System.Windows.Forms.TextBox()
        Me.chkB2 = New System.Windows.Forms.CheckBox()
        Me.chkB1 = New System.Windows.Forms.CheckBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtA2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtA1)
        Me.GroupBox1.Controls.Add(Me.chkA2)
        Me.GroupBox1.Controls.Add(Me.chkA1)
        Me.GroupBox1.Controls.Add(Me.comOS)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(13, 13)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(463, 135)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "시스템 시작"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(371, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(17, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "초"
        '
        'txtA2
        '
        Me.txtA2.Enabled = False
        Me.txtA2.Location = New System.Drawing.Point(307, 85)
        Me.txtA2.Name = "txtA2"
        Me.txtA2.Size = New System.Drawing.Size(58, 21)
        Me.txtA2.TabIndex = 6
        Me.txtA2.Text = "30"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(371, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(17, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "초"
        '
        'txtA1
        '
        Me.txtA1.Location = New System.Drawing.Point(307, 62)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(58, 21)
        Me.txtA1.TabIndex = 4
        Me.txtA1.Text = "30"
        '
        'chkA2
        '
        Me.chkA2.AutoSize = True
        Me.chkA2.Location = New System.Drawing.Point(18, 88)
        Me.chkA2.Name = "chkA2"
        Me.chkA2.Size = New System.Drawing.Size(234, 16)
        Me.chkA2.TabIndex = 3
        Me.chkA2.Text = "필요할 때 복구 옵션을 표시할 시간(&D):"
        Me.chkA2.UseVisualStyleBackColor = True
        '
        'chkA1
        '
        Me.chkA1.AutoSize = True
        Me.chkA1.Checked = True
        Me.chkA1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkA1.Location = New System.Drawing.Point(18, 66)
        Me.chkA1.Name = "chkA1"
        Me.chkA1.Size = New System.Drawing.Size(206, 16)
        Me.chkA1.TabIndex = 2
        Me.chkA1.Text = "운영 체제 목록을 표시할 시간(&T):"
        Me.chkA1.UseVisualStyleBackColor = True
        '
        'comOS
        '
        Me.comOS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comOS.FormattingEnabled = True
        Me.comOS.Items.AddRange(New Object() {"Windows 7", "Windows Server 2008"})
        Me.comOS.Location = New System.Drawing.Point(18, 37)
        Me.comOS.Name = "comOS"
        Me.comOS.Size = New System.Drawing.Size(397, 20)
        Me.comOS.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(107, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "기본 운영 체제(&S):"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.chkB2)
        Me.GroupBox2.Controls.Add(Me.chkB1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 154)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(463, 195)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "시스템 오류"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkDump)
        Me.GroupBox3.Controls.Add(Me.comDump)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.txtDumpFile)
        Me.GroupBox3.Location = New System.Drawing.Point(18, 65)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(421, 119)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "디버깅 정보 쓰기"
        '
        'chkDump
        '
        Me.chkDump.AutoSize = True
        Me.chkDump.Checked = True
        Me.chkDump.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDump.Location = New System.Drawing.Point(14, 93)
        Me.chkDump.Name = "chkDump"
        Me.chkDump.Size = New System.Drawing.Size(155, 16)
        Me.chkDump.TabIndex = 5
        Me.chkDump.Text = "기존 파일 덮어 쓰기(&O):"
        Me.chkDump.UseVisualStyleBackColor = True
        '
        'comDump
        '
        Me.comDump.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comDump.FormattingEnabled = True
        Me.comDump.Items.AddRange(New Object() {"(없음)", "작은 메모리 덤프(256KB)", "커널 메모리 덤프", "전체 메모리 덤프"})
        Me.comDump.Location = New System.Drawing.Point(13, 23)
        Me.comDump.Name = "comDump"
        Me.comDump.Size = New System.Drawing.Size(294, 20)
        Me.comDump.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(11, 51)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 12)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "덤프 파일:"
        '
        'txtDumpFile
        '
        Me.txtDumpFile.Location = New System.Drawing.Point(14, 66)
        Me.txtDumpFile.Name = "txtDumpFile"
        Me.txtDumpFile.Size = New System.Drawing.Size(293, 21)
        Me.txtDumpFile.TabIndex = 4
        Me.txtDumpFile.Text = "%SystemRoot%\MEMORY.DMP"
        '
        'chkB2
        '
        Me.chkB2.AutoSize = True
        Me.chkB2.Checked = True
        Me.chkB2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkB2.Location = New System.Drawing.Point(18, 42)
        Me.chkB2.Name = "chkB2"
        Me.chkB2.Size = New System.Drawing.Size(150, 16)
        Me.chkB2.TabIndex = 3
        Me.chkB2.Text = "자동으로 다시 시작(&R):"
        Me.chkB2.UseVisualStyleBackColor = True
        '
        'chkB1
        '
        Me.chkB1.AutoSize = True
        Me.chkB1.Checked = True
        Me.chkB1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkB1.Location = New System.Drawing.Point(18, 20)
        Me.chkB1.Name = "chkB1"
        Me.chkB1.Size = New System.Drawing.Size(192, 16)
        Me.chkB1.TabIndex = 2
        Me.chkB1.Text = "시스템 로그에 이벤트 기록(&W):"
        Me.chkB1.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(401, 357)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(320, 357)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmP3Restart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(492, 394)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmP3Restart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "시작 및 복구"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtA2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents chkA2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkA1 As System.Windows.Forms.CheckBox
    Friend WithEvents comOS As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDumpFile As System.Windows.Forms.TextBox
    Friend WithEvents chkB2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkB1 As System.Windows.Forms.CheckBox
    Friend WithEvents comDump As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDump As System.Windows.Forms.CheckBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
