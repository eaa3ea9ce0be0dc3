<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWeb32Add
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdoA = New System.Windows.Forms.RadioButton()
        Me.rdoB = New System.Windows.Forms.RadioButton()
        Me.txtIPA = New System.Windows.Forms.TextBox()
        Me.panB = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSubnetB = New System.Windows.Forms.TextBox()
        Me.txtIPB = New System.Windows.Forms.TextBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.panB.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "다음 IP 주소 또는 도메인 이름에 대해 액세스 허용:"
        '
        'rdoA
        '
        Me.rdoA.AutoSize = True
        Me.rdoA.Checked = True
        Me.rdoA.Location = New System.Drawing.Point(28, 37)
        Me.rdoA.Name = "rdoA"
        Me.rdoA.Size = New System.Drawing.Size(112, 16)
        Me.rdoA.TabIndex = 1
        Me.rdoA.TabStop = True
        Me.rdoA.Text = "특정 IP 주소(&S):"
        Me.rdoA.UseVisualStyleBackColor = True
        '
        'rdoB
        '
        Me.rdoB.AutoSize = True
        Me.rdoB.Location = New System.Drawing.Point(28, 93)
        Me.rdoB.Name = "rdoB"
        Me.rdoB.Size = New System.Drawing.Size(112, 16)
        Me.rdoB.TabIndex = 2
        Me.rdoB.Text = "IP 주소 범위(&R):"
        Me.rdoB.UseVisualStyleBackColor = True
        '
        'txtIPA
        '
        Me.txtIPA.Location = New System.Drawing.Point(47, 59)
        Me.txtIPA.Name = "txtIPA"
        Me.txtIPA.Size = New System.Drawing.Size(308, 21)
        Me.txtIPA.TabIndex = 3
        '
        'panB
        '
        Me.panB.Controls.Add(Me.Label2)
        Me.panB.Controls.Add(Me.txtSubnetB)
        Me.panB.Controls.Add(Me.txtIPB)
        Me.panB.Location = New System.Drawing.Point(28, 112)
        Me.panB.Name = "panB"
        Me.panB.Size = New System.Drawing.Size(351, 80)
        Me.panB.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "마스크 또는 접두사(&M):"
        '
        'txtSubnetB
        '
        Me.txtSubnetB.Location = New System.Drawing.Point(19, 51)
        Me.txtSubnetB.Name = "txtSubnetB"
        Me.txtSubnetB.Size = New System.Drawing.Size(308, 21)
        Me.txtSubnetB.TabIndex = 5
        '
        'txtIPB
        '
        Me.txtIPB.Location = New System.Drawing.Point(19, 3)
        Me.txtIPB.Name = "txtIPB"
        Me.txtIPB.Size = New System.Drawing.Size(308, 21)
        Me.txtIPB.TabIndex = 4
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(239, 266)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(89, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(334, 266)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(89, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmWeb32Add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 301)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.panB)
        Me.Controls.Add(Me.txtIPA)
        Me.Controls.Add(Me.rdoB)
        Me.Controls.Add(Me.rdoA)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWeb32Add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "허용 제한 규칙 추가"
        Me.panB.ResumeLayout(False)
        Me.panB.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoA As System.Windows.Forms.RadioButton
    Friend WithEvents rdoB As System.Windows.Forms.RadioButton
    Friend WithEvents txtIPA As System.Windows.Forms.TextBox
    Friend WithEvents panB As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSubnetB As System.Windows.Forms.TextBox
    Friend WithEvents txtIPB As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
