<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStep5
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
        Me.components = New System.ComponentModel.Container()
        Me.lblStep5Title = New System.Windows.Forms.Label()
        Me.rdoStep5A = New System.Windows.Forms.RadioButton()
        Me.rdoStep5B = New System.Windows.Forms.RadioButton()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblStep5Title
        '
        Me.lblStep5Title.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep5Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStep5Title.Location = New System.Drawing.Point(35, 26)
        Me.lblStep5Title.Name = "lblStep5Title"
        Me.lblStep5Title.Size = New System.Drawing.Size(500, 16)
        Me.lblStep5Title.TabIndex = 0
        Me.lblStep5Title.Text = "계정 유형 변경"
        '
        'rdoStep5A
        '
        Me.rdoStep5A.Location = New System.Drawing.Point(38, 66)
        Me.rdoStep5A.Name = "rdoStep5A"
        Me.rdoStep5A.Size = New System.Drawing.Size(200, 16)
        Me.rdoStep5A.TabIndex = 1
        Me.rdoStep5A.Text = "표준 사용자"
        Me.rdoStep5A.UseVisualStyleBackColor = True
        '
        'rdoStep5B
        '
        Me.rdoStep5B.Location = New System.Drawing.Point(38, 92)
        Me.rdoStep5B.Name = "rdoStep5B"
        Me.rdoStep5B.Size = New System.Drawing.Size(200, 16)
        Me.rdoStep5B.TabIndex = 2
        Me.rdoStep5B.Text = "관리자"
        Me.rdoStep5B.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.Control
        Me.btnOk.Location = New System.Drawing.Point(343, 320)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(110, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "계정 유형 변경"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(459, 320)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmStep5
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.rdoStep5B)
        Me.Controls.Add(Me.rdoStep5A)
        Me.Controls.Add(Me.lblStep5Title)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStep5"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "계정 유형 변경"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStep5Title As System.Windows.Forms.Label
    Friend WithEvents rdoStep5A As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep5B As System.Windows.Forms.RadioButton
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
