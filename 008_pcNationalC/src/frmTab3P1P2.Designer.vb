<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTab3P1P2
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
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tabKey = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.lblTitle = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoKey1 = New System.Windows.Forms.RadioButton
        Me.rdoKey2 = New System.Windows.Forms.RadioButton
        Me.rdoKey3 = New System.Windows.Forms.RadioButton
        Me.tabKey.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(333, 204)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(252, 204)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'tabKey
        '
        Me.tabKey.Controls.Add(Me.tabP1)
        Me.tabKey.Location = New System.Drawing.Point(13, 13)
        Me.tabKey.Name = "tabKey"
        Me.tabKey.SelectedIndex = 0
        Me.tabKey.Size = New System.Drawing.Size(395, 185)
        Me.tabKey.TabIndex = 10
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Controls.Add(Me.lblTitle)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(387, 159)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'lblTitle
        '
        Me.lblTitle.Location = New System.Drawing.Point(16, 15)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(355, 20)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "영어 (미국) - US"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoKey3)
        Me.GroupBox1.Controls.Add(Me.rdoKey2)
        Me.GroupBox1.Controls.Add(Me.rdoKey1)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 45)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 92)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "자판 선택"
        '
        'rdoKey1
        '
        Me.rdoKey1.AutoSize = True
        Me.rdoKey1.Checked = True
        Me.rdoKey1.Location = New System.Drawing.Point(11, 21)
        Me.rdoKey1.Name = "rdoKey1"
        Me.rdoKey1.Size = New System.Drawing.Size(103, 16)
        Me.rdoKey1.TabIndex = 0
        Me.rdoKey1.TabStop = True
        Me.rdoKey1.Text = "표준 자판(&S)"
        Me.rdoKey1.UseVisualStyleBackColor = True
        '
        'rdoKey2
        '
        Me.rdoKey2.AutoSize = True
        Me.rdoKey2.Location = New System.Drawing.Point(11, 43)
        Me.rdoKey2.Name = "rdoKey2"
        Me.rdoKey2.Size = New System.Drawing.Size(103, 16)
        Me.rdoKey2.TabIndex = 1
        Me.rdoKey2.Text = "국제 자판(&I)"
        Me.rdoKey2.UseVisualStyleBackColor = True
        '
        'rdoKey3
        '
        Me.rdoKey3.AutoSize = True
        Me.rdoKey3.Location = New System.Drawing.Point(11, 65)
        Me.rdoKey3.Name = "rdoKey3"
        Me.rdoKey3.Size = New System.Drawing.Size(103, 16)
        Me.rdoKey3.TabIndex = 2
        Me.rdoKey3.Text = "드보락 자판(&D)"
        Me.rdoKey3.UseVisualStyleBackColor = True
        '
        'frmTab3P1P2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 239)
        Me.Controls.Add(Me.tabKey)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTab3P1P2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "키보드 레이아웃"
        Me.tabKey.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tabKey As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKey3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKey2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKey1 As System.Windows.Forms.RadioButton
End Class
