<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewB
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
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.grpKind = New System.Windows.Forms.GroupBox()
        Me.rdoKind1 = New System.Windows.Forms.RadioButton()
        Me.rdoKind2 = New System.Windows.Forms.RadioButton()
        Me.rdoKind3 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtIP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtFile = New System.Windows.Forms.TextBox()
        Me.grpUpdate = New System.Windows.Forms.GroupBox()
        Me.rdoUpdate1 = New System.Windows.Forms.RadioButton()
        Me.rdoUpdate2 = New System.Windows.Forms.RadioButton()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.grpKind.SuspendLayout()
        Me.grpUpdate.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Location = New System.Drawing.Point(14, 8)
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(445, 377)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.grpKind)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Controls.Add(Me.txtIP)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.txtName)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.txtFile)
        Me.tabP1.Controls.Add(Me.grpUpdate)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(437, 351)
        Me.tabP1.Text = "역방향 조회 영역"
        Me.tabP1.Name = "tabP1"
        Me.tabP1.TabIndex = 0
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'grpKind
        '
        Me.grpKind.Controls.Add(Me.rdoKind1)
        Me.grpKind.Controls.Add(Me.rdoKind2)
        Me.grpKind.Controls.Add(Me.rdoKind3)
        Me.grpKind.Location = New System.Drawing.Point(12, 12)
        Me.grpKind.Size = New System.Drawing.Size(419, 96)
        Me.grpKind.Text = "영역 형식"
        Me.grpKind.Name = "grpKind"
        Me.grpKind.TabIndex = 0
        '
        'rdoKind1
        '
        Me.rdoKind1.AutoSize = True
        Me.rdoKind1.Checked = True
        Me.rdoKind1.Location = New System.Drawing.Point(14, 22)
        Me.rdoKind1.Size = New System.Drawing.Size(90, 16)
        Me.rdoKind1.Text = "주 영역(&P)"
        Me.rdoKind1.Name = "rdoKind1"
        Me.rdoKind1.TabIndex = 0
        Me.rdoKind1.UseVisualStyleBackColor = True
        '
        'rdoKind2
        '
        Me.rdoKind2.AutoSize = True
        Me.rdoKind2.Location = New System.Drawing.Point(14, 46)
        Me.rdoKind2.Size = New System.Drawing.Size(102, 16)
        Me.rdoKind2.Text = "보조 영역(&S)"
        Me.rdoKind2.Name = "rdoKind2"
        Me.rdoKind2.TabIndex = 1
        Me.rdoKind2.UseVisualStyleBackColor = True
        '
        'rdoKind3
        '
        Me.rdoKind3.AutoSize = True
        Me.rdoKind3.Location = New System.Drawing.Point(14, 70)
        Me.rdoKind3.Size = New System.Drawing.Size(102, 16)
        Me.rdoKind3.Text = "스텁 영역(&U)"
        Me.rdoKind3.Name = "rdoKind3"
        Me.rdoKind3.TabIndex = 2
        Me.rdoKind3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 120)
        Me.Label1.Size = New System.Drawing.Size(91, 12)
        Me.Label1.Text = "네트워크 ID(&E):"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 1
        '
        'txtIP
        '
        Me.txtIP.Location = New System.Drawing.Point(12, 136)
        Me.txtIP.Size = New System.Drawing.Size(419, 21)
        Me.txtIP.Name = "txtIP"
        Me.txtIP.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 168)
        Me.Label3.Size = New System.Drawing.Size(143, 12)
        Me.Label3.Text = "역방향 조회 영역 이름(&R):"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.Enabled = False
        Me.txtName.Location = New System.Drawing.Point(12, 184)
        Me.txtName.Size = New System.Drawing.Size(419, 21)
        Me.txtName.Name = "txtName"
        Me.txtName.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 216)
        Me.Label2.Size = New System.Drawing.Size(191, 12)
        Me.Label2.Text = "다음 이름으로 새 파일 만들기(&C):"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 5
        '
        'txtFile
        '
        Me.txtFile.Location = New System.Drawing.Point(12, 232)
        Me.txtFile.Size = New System.Drawing.Size(419, 21)
        Me.txtFile.Name = "txtFile"
        Me.txtFile.TabIndex = 6
        '
        'grpUpdate
        '
        Me.grpUpdate.Controls.Add(Me.rdoUpdate1)
        Me.grpUpdate.Controls.Add(Me.rdoUpdate2)
        Me.grpUpdate.Location = New System.Drawing.Point(12, 266)
        Me.grpUpdate.Size = New System.Drawing.Size(419, 72)
        Me.grpUpdate.Text = "동적 업데이트"
        Me.grpUpdate.Name = "grpUpdate"
        Me.grpUpdate.TabIndex = 7
        '
        'rdoUpdate1
        '
        Me.rdoUpdate1.AutoSize = True
        Me.rdoUpdate1.Checked = True
        Me.rdoUpdate1.Location = New System.Drawing.Point(14, 22)
        Me.rdoUpdate1.Size = New System.Drawing.Size(190, 16)
        Me.rdoUpdate1.Text = "동적 업데이트 허용 안 함(&D)"
        Me.rdoUpdate1.Name = "rdoUpdate1"
        Me.rdoUpdate1.TabIndex = 0
        Me.rdoUpdate1.UseVisualStyleBackColor = True
        '
        'rdoUpdate2
        '
        Me.rdoUpdate2.AutoSize = True
        Me.rdoUpdate2.Location = New System.Drawing.Point(14, 46)
        Me.rdoUpdate2.Size = New System.Drawing.Size(370, 16)
        Me.rdoUpdate2.Text = "보안되지 않은 동적 업데이트 및 보안 동적 업데이트 허용(&A)"
        Me.rdoUpdate2.Name = "rdoUpdate2"
        Me.rdoUpdate2.TabIndex = 1
        Me.rdoUpdate2.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Enabled = False
        Me.btnOk.Location = New System.Drawing.Point(281, 394)
        Me.btnOk.Size = New System.Drawing.Size(86, 23)
        Me.btnOk.Text = "확인"
        Me.btnOk.Name = "btnOk"
        Me.btnOk.TabIndex = 1
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(373, 394)
        Me.btnCancel.Size = New System.Drawing.Size(86, 23)
        Me.btnCancel.Text = "취소"
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmNewB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 428)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "새 영역"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.grpKind.ResumeLayout(False)
        Me.grpKind.PerformLayout()
        Me.grpUpdate.ResumeLayout(False)
        Me.grpUpdate.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents grpKind As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKind1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKind2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKind3 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtIP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents grpUpdate As System.Windows.Forms.GroupBox
    Friend WithEvents rdoUpdate1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoUpdate2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
