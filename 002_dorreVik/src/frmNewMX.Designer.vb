<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMX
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
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtRank = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.txtDName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnHelp
        '
        Me.btnHelp.Enabled = False
        Me.btnHelp.Location = New System.Drawing.Point(372, 393)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(86, 23)
        Me.btnHelp.TabIndex = 24
        Me.btnHelp.Text = "도움말"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(280, 393)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 23)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(188, 393)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(86, 23)
        Me.btnOk.TabIndex = 22
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Location = New System.Drawing.Point(13, 10)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(445, 377)
        Me.tabMain.TabIndex = 21
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.Label5)
        Me.tabP1.Controls.Add(Me.txtRank)
        Me.tabP1.Controls.Add(Me.Label4)
        Me.tabP1.Controls.Add(Me.btnFind)
        Me.tabP1.Controls.Add(Me.txtDName)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.txtName)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.txtHost)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(437, 351)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "MX(메일 교환기)"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(421, 41)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "기본적으로 DNS는 메일 교환 레코드를 만들 때 부모 도메인 이름을 사용합니다. 호스트 또는 자지 이름을 지정할 수 있으나 대부분의 배포에서는 위 필드를 비워 둡니다."
        '
        'txtRank
        '
        Me.txtRank.Location = New System.Drawing.Point(12, 210)
        Me.txtRank.Name = "txtRank"
        Me.txtRank.Size = New System.Drawing.Size(316, 21)
        Me.txtRank.TabIndex = 20
        Me.txtRank.Text = "10"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 194)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(135, 12)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "메일 서버 우선 순위(&S):"
        '
        'btnFind
        '
        Me.btnFind.Enabled = False
        Me.btnFind.Location = New System.Drawing.Point(334, 162)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(97, 23)
        Me.btnFind.TabIndex = 18
        Me.btnFind.Text = "찾아보기(&B)..."
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtDName
        '
        Me.txtDName.Location = New System.Drawing.Point(12, 164)
        Me.txtDName.Name = "txtDName"
        Me.txtDName.Size = New System.Drawing.Size(316, 21)
        Me.txtDName.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 148)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(253, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "메일 서버의 FQDN(정규화된 도메인 이름)(&F):"
        '
        'txtName
        '
        Me.txtName.Enabled = False
        Me.txtName.Location = New System.Drawing.Point(12, 115)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(419, 21)
        Me.txtName.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "FQDN(정규화된 도메인 이름)(&U):"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(12, 28)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(419, 21)
        Me.txtHost.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(159, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "호스트 또는 자식 도메인(&H):"
        '
        'frmNewMX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(470, 426)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewMX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "새 리소스 레코드"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtRank As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtDName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
