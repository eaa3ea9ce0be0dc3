<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFTP1Add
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
        Me.txtIPA = New System.Windows.Forms.TextBox
        Me.rdoB = New System.Windows.Forms.RadioButton
        Me.panB = New System.Windows.Forms.Panel
        Me.txtIPB = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSubnetB = New System.Windows.Forms.TextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 15)
        Me.Label1.Text = "다음 IP 주소에 대해 액세스:"
        Me.Label1.Name = "Label1"
        '
        'rdoA
        '
        Me.rdoA.AutoSize = True
        Me.rdoA.Location = New System.Drawing.Point(28, 37)
        Me.rdoA.Checked = True
        Me.rdoA.Text = "특정 IPv4 주소(&S):"
        Me.rdoA.Name = "rdoA"
        '
        'txtIPA
        '
        Me.txtIPA.Location = New System.Drawing.Point(47, 59)
        Me.txtIPA.Size = New System.Drawing.Size(308, 21)
        Me.txtIPA.Name = "txtIPA"
        '
        'rdoB
        '
        Me.rdoB.AutoSize = True
        Me.rdoB.Location = New System.Drawing.Point(28, 93)
        Me.rdoB.Text = "IPv4 주소 범위(&R):"
        Me.rdoB.Name = "rdoB"
        '
        'panB
        '
        Me.panB.Controls.Add(Me.txtIPB)
        Me.panB.Controls.Add(Me.Label2)
        Me.panB.Controls.Add(Me.txtSubnetB)
        Me.panB.Location = New System.Drawing.Point(28, 112)
        Me.panB.Size = New System.Drawing.Size(351, 80)
        Me.panB.Enabled = False
        Me.panB.Name = "panB"
        '
        'txtIPB
        '
        Me.txtIPB.Location = New System.Drawing.Point(19, 3)
        Me.txtIPB.Size = New System.Drawing.Size(308, 21)
        Me.txtIPB.Name = "txtIPB"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 31)
        Me.Label2.Text = "마스크(&M):"
        Me.Label2.Name = "Label2"
        '
        'txtSubnetB
        '
        Me.txtSubnetB.Location = New System.Drawing.Point(19, 51)
        Me.txtSubnetB.Size = New System.Drawing.Size(308, 21)
        Me.txtSubnetB.Name = "txtSubnetB"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(266, 205)
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.Text = "확인"
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(347, 205)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "취소"
        Me.btnCancel.Name = "btnCancel"
        '
        'frmFTP1Add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 240)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rdoA)
        Me.Controls.Add(Me.txtIPA)
        Me.Controls.Add(Me.rdoB)
        Me.Controls.Add(Me.panB)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFTP1Add"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "허용 제한 규칙 추가"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdoA As System.Windows.Forms.RadioButton
    Friend WithEvents txtIPA As System.Windows.Forms.TextBox
    Friend WithEvents rdoB As System.Windows.Forms.RadioButton
    Friend WithEvents panB As System.Windows.Forms.Panel
    Friend WithEvents txtIPB As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSubnetB As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
