<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiskmgrFormat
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkQuick = New System.Windows.Forms.CheckBox()
        Me.chkFileAdd = New System.Windows.Forms.CheckBox()
        Me.txtVolume = New System.Windows.Forms.TextBox()
        Me.comFAT = New System.Windows.Forms.ComboBox()
        Me.comBlock = New System.Windows.Forms.ComboBox()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "볼륨 레이블(&V):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "파일 시스템(&F):"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(13, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "할당 단위 크기(&A):"
        '
        'chkQuick
        '
        Me.chkQuick.AutoSize = True
        Me.chkQuick.Checked = True
        Me.chkQuick.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkQuick.Location = New System.Drawing.Point(15, 104)
        Me.chkQuick.Name = "chkQuick"
        Me.chkQuick.Size = New System.Drawing.Size(122, 16)
        Me.chkQuick.TabIndex = 3
        Me.chkQuick.Text = "빠른 포맷 실행(&P)"
        Me.chkQuick.UseVisualStyleBackColor = True
        '
        'chkFileAdd
        '
        Me.chkFileAdd.AutoSize = True
        Me.chkFileAdd.Enabled = False
        Me.chkFileAdd.Location = New System.Drawing.Point(15, 126)
        Me.chkFileAdd.Name = "chkFileAdd"
        Me.chkFileAdd.Size = New System.Drawing.Size(166, 16)
        Me.chkFileAdd.TabIndex = 4
        Me.chkFileAdd.Text = "파일 및 폴더 압축 사용(&E)"
        Me.chkFileAdd.UseVisualStyleBackColor = True
        '
        'txtVolume
        '
        Me.txtVolume.Location = New System.Drawing.Point(162, 13)
        Me.txtVolume.Name = "txtVolume"
        Me.txtVolume.Size = New System.Drawing.Size(200, 21)
        Me.txtVolume.TabIndex = 5
        Me.txtVolume.Text = "새 볼륨"
        '
        'comFAT
        '
        Me.comFAT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comFAT.FormattingEnabled = True
        Me.comFAT.Items.AddRange(New Object() {"NTFS", "exFAT"})
        Me.comFAT.Location = New System.Drawing.Point(162, 40)
        Me.comFAT.Name = "comFAT"
        Me.comFAT.Size = New System.Drawing.Size(200, 20)
        Me.comFAT.TabIndex = 6
        '
        'comBlock
        '
        Me.comBlock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comBlock.FormattingEnabled = True
        Me.comBlock.Items.AddRange(New Object() {"기본값", "512", "1024", "2048", "4096", "8192", "16K", "32K", "64K"})
        Me.comBlock.Location = New System.Drawing.Point(162, 66)
        Me.comBlock.Name = "comBlock"
        Me.comBlock.Size = New System.Drawing.Size(200, 20)
        Me.comBlock.TabIndex = 7
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(206, 155)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(287, 155)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDiskmgrFormat
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(378, 190)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.comBlock)
        Me.Controls.Add(Me.comFAT)
        Me.Controls.Add(Me.txtVolume)
        Me.Controls.Add(Me.chkFileAdd)
        Me.Controls.Add(Me.chkQuick)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDiskmgrFormat"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "포맷"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkQuick As System.Windows.Forms.CheckBox
    Friend WithEvents chkFileAdd As System.Windows.Forms.CheckBox
    Friend WithEvents txtVolume As System.Windows.Forms.TextBox
    Friend WithEvents comFAT As System.Windows.Forms.ComboBox
    Friend WithEvents comBlock As System.Windows.Forms.ComboBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
