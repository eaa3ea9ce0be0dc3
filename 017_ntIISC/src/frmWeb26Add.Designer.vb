<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeb26Add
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.panC = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtC = New System.Windows.Forms.TextBox
        Me.rdoC = New System.Windows.Forms.RadioButton
        Me.panB = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtB = New System.Windows.Forms.TextBox
        Me.rdoB = New System.Windows.Forms.RadioButton
        Me.panA = New System.Windows.Forms.Panel
        Me.btnASet = New System.Windows.Forms.Button
        Me.chkA = New System.Windows.Forms.CheckBox
        Me.txtA = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.rdoA = New System.Windows.Forms.RadioButton
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.panC.SuspendLayout()
        Me.panB.SuspendLayout()
        Me.panA.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "상태 코드(&C):"
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(15, 29)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(129, 21)
        Me.txtCode.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 53)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "예:404 또는 404.2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.panC)
        Me.GroupBox1.Controls.Add(Me.rdoC)
        Me.GroupBox1.Controls.Add(Me.panB)
        Me.GroupBox1.Controls.Add(Me.rdoB)
        Me.GroupBox1.Controls.Add(Me.panA)
        Me.GroupBox1.Controls.Add(Me.rdoA)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 77)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 302)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "응답 작업"
        '
        'panC
        '
        Me.panC.Controls.Add(Me.Label6)
        Me.panC.Controls.Add(Me.Label7)
        Me.panC.Controls.Add(Me.txtC)
        Me.panC.Enabled = False
        Me.panC.Location = New System.Drawing.Point(32, 233)
        Me.panC.Name = "panC"
        Me.panC.Size = New System.Drawing.Size(462, 62)
        Me.panC.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 12)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "절대 URL(&A):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(225, 12)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "예: http://www.contoso.com/404.aspx"
        '
        'txtC
        '
        Me.txtC.Location = New System.Drawing.Point(7, 18)
        Me.txtC.Name = "txtC"
        Me.txtC.Size = New System.Drawing.Size(325, 21)
        Me.txtC.TabIndex = 7
        '
        'rdoC
        '
        Me.rdoC.AutoSize = True
        Me.rdoC.Location = New System.Drawing.Point(19, 211)
        Me.rdoC.Name = "rdoC"
        Me.rdoC.Size = New System.Drawing.Size(163, 16)
        Me.rdoC.TabIndex = 10
        Me.rdoC.Text = "302 리디렉션으로 응답(&R)"
        Me.rdoC.UseVisualStyleBackColor = True
        '
        'panB
        '
        Me.panB.Controls.Add(Me.Label4)
        Me.panB.Controls.Add(Me.Label5)
        Me.panB.Controls.Add(Me.txtB)
        Me.panB.Enabled = False
        Me.panB.Location = New System.Drawing.Point(32, 143)
        Me.panB.Name = "panB"
        Me.panB.Size = New System.Drawing.Size(462, 62)
        Me.panB.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(124, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "URL(사이트 기준)(&U):"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 12)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "예: /ErrorPages/404.aspx"
        '
        'txtB
        '
        Me.txtB.Location = New System.Drawing.Point(7, 18)
        Me.txtB.Name = "txtB"
        Me.txtB.Size = New System.Drawing.Size(325, 21)
        Me.txtB.TabIndex = 7
        '
        'rdoB
        '
        Me.rdoB.AutoSize = True
        Me.rdoB.Location = New System.Drawing.Point(19, 121)
        Me.rdoB.Name = "rdoB"
        Me.rdoB.Size = New System.Drawing.Size(172, 16)
        Me.rdoB.TabIndex = 5
        Me.rdoB.Text = "이 사이트에서 URL 실행(&E)"
        Me.rdoB.UseVisualStyleBackColor = True
        '
        'panA
        '
        Me.panA.Controls.Add(Me.btnASet)
        Me.panA.Controls.Add(Me.chkA)
        Me.panA.Controls.Add(Me.txtA)
        Me.panA.Controls.Add(Me.Label3)
        Me.panA.Location = New System.Drawing.Point(32, 43)
        Me.panA.Name = "panA"
        Me.panA.Size = New System.Drawing.Size(462, 69)
        Me.panA.TabIndex = 4
        '
        'btnASet
        '
        Me.btnASet.Enabled = False
        Me.btnASet.Location = New System.Drawing.Point(338, 19)
        Me.btnASet.Name = "btnASet"
        Me.btnASet.Size = New System.Drawing.Size(90, 23)
        Me.btnASet.TabIndex = 6
        Me.btnASet.Text = "설정(&S)..."
        Me.btnASet.UseVisualStyleBackColor = True
        Me.btnASet.Visible = False
        '
        'chkA
        '
        Me.chkA.AutoSize = True
        Me.chkA.Enabled = False
        Me.chkA.Location = New System.Drawing.Point(7, 47)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(270, 16)
        Me.chkA.TabIndex = 5
        Me.chkA.Text = "클라이언트 언어로 된 오류 파일 반환 시도(&T)"
        Me.chkA.UseVisualStyleBackColor = True
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(7, 19)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(325, 21)
        Me.txtA.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(5, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "파일 경로(&F):"
        '
        'rdoA
        '
        Me.rdoA.AutoSize = True
        Me.rdoA.Checked = True
        Me.rdoA.Location = New System.Drawing.Point(19, 21)
        Me.rdoA.Name = "rdoA"
        Me.rdoA.Size = New System.Drawing.Size(236, 16)
        Me.rdoA.TabIndex = 0
        Me.rdoA.TabStop = True
        Me.rdoA.Text = "오류 응답에 정적 파일의 콘텐츠 삽입(&I)"
        Me.rdoA.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(359, 401)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(440, 401)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmWeb26Add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(528, 436)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtCode)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWeb26Add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "사용자 지정 오류 페이지 추가"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.panC.ResumeLayout(False)
        Me.panC.PerformLayout()
        Me.panB.ResumeLayout(False)
        Me.panB.PerformLayout()
        Me.panA.ResumeLayout(False)
        Me.panA.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents panA As System.Windows.Forms.Panel
    Friend WithEvents chkA As System.Windows.Forms.CheckBox
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rdoA As System.Windows.Forms.RadioButton
    Friend WithEvents panC As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents rdoC As System.Windows.Forms.RadioButton
    Friend WithEvents panB As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtB As System.Windows.Forms.TextBox
    Friend WithEvents rdoB As System.Windows.Forms.RadioButton
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnASet As System.Windows.Forms.Button

End Class
