<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFTP3Add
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
        Me.rdoA = New System.Windows.Forms.RadioButton
        Me.rdoB = New System.Windows.Forms.RadioButton
        Me.rdoC = New System.Windows.Forms.RadioButton
        Me.txtC = New System.Windows.Forms.TextBox
        Me.rdoD = New System.Windows.Forms.RadioButton
        Me.txtD = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.chkRead = New System.Windows.Forms.CheckBox
        Me.chkWrite = New System.Windows.Forms.CheckBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Text = "다음 사용자에게 액세스 허용:"
        Me.Label1.Name = "Label1"
        '
        'rdoA
        '
        Me.rdoA.AutoSize = True
        Me.rdoA.Location = New System.Drawing.Point(14, 34)
        Me.rdoA.Checked = True
        Me.rdoA.Text = "모든 사용자(&A)"
        Me.rdoA.Name = "rdoA"
        '
        'rdoB
        '
        Me.rdoB.AutoSize = True
        Me.rdoB.Location = New System.Drawing.Point(14, 58)
        Me.rdoB.Text = "모든 익명 사용자(&N)"
        Me.rdoB.Name = "rdoB"
        '
        'rdoC
        '
        Me.rdoC.AutoSize = True
        Me.rdoC.Location = New System.Drawing.Point(14, 82)
        Me.rdoC.Text = "지정한 역할 또는 사용자 그룹(&R):"
        Me.rdoC.Name = "rdoC"
        '
        'txtC
        '
        Me.txtC.Location = New System.Drawing.Point(32, 104)
        Me.txtC.Size = New System.Drawing.Size(380, 21)
        Me.txtC.Name = "txtC"
        '
        'rdoD
        '
        Me.rdoD.AutoSize = True
        Me.rdoD.Location = New System.Drawing.Point(14, 132)
        Me.rdoD.Text = "지정한 사용자(&U):"
        Me.rdoD.Name = "rdoD"
        '
        'txtD
        '
        Me.txtD.Location = New System.Drawing.Point(32, 154)
        Me.txtD.Size = New System.Drawing.Size(380, 21)
        Me.txtD.Name = "txtD"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 190)
        Me.Label2.Text = "사용 권한:"
        Me.Label2.Name = "Label2"
        '
        'chkRead
        '
        Me.chkRead.AutoSize = True
        Me.chkRead.Location = New System.Drawing.Point(32, 208)
        Me.chkRead.Text = "읽기(&D)"
        Me.chkRead.Name = "chkRead"
        '
        'chkWrite
        '
        Me.chkWrite.AutoSize = True
        Me.chkWrite.Location = New System.Drawing.Point(110, 208)
        Me.chkWrite.Text = "쓰기(&W)"
        Me.chkWrite.Name = "chkWrite"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(266, 240)
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.Text = "확인"
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(347, 240)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "취소"
        Me.btnCancel.Name = "btnCancel"
        '
        'frmFTP3Add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 275)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rdoA)
        Me.Controls.Add(Me.rdoB)
        Me.Controls.Add(Me.rdoC)
        Me.Controls.Add(Me.txtC)
        Me.Controls.Add(Me.rdoD)
        Me.Controls.Add(Me.txtD)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkRead)
        Me.Controls.Add(Me.chkWrite)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFTP3Add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "허용 권한 부여 규칙 추가"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoA As System.Windows.Forms.RadioButton
    Friend WithEvents rdoB As System.Windows.Forms.RadioButton
    Friend WithEvents rdoC As System.Windows.Forms.RadioButton
    Friend WithEvents txtC As System.Windows.Forms.TextBox
    Friend WithEvents rdoD As System.Windows.Forms.RadioButton
    Friend WithEvents txtD As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkRead As System.Windows.Forms.CheckBox
    Friend WithEvents chkWrite As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
