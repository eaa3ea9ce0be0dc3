<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddFTP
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
        Me.txtSite = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSiteDir = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.comIP = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtHost = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoSSL1 = New System.Windows.Forms.RadioButton
        Me.rdoSSL2 = New System.Windows.Forms.RadioButton
        Me.rdoSSL3 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.chkAnon = New System.Windows.Forms.CheckBox
        Me.chkBasic = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.comAllow = New System.Windows.Forms.ComboBox
        Me.txtAllow = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.chkRead = New System.Windows.Forms.CheckBox
        Me.chkWrite = New System.Windows.Forms.CheckBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Text = "FTP 사이트 이름(&T):"
        Me.Label1.Name = "Label1"
        '
        'txtSite
        '
        Me.txtSite.Location = New System.Drawing.Point(14, 25)
        Me.txtSite.Size = New System.Drawing.Size(250, 21)
        Me.txtSite.Name = "txtSite"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 55)
        Me.Label2.Text = "실제 경로(&H):"
        Me.Label2.Name = "Label2"
        '
        'txtSiteDir
        '
        Me.txtSiteDir.Location = New System.Drawing.Point(14, 71)
        Me.txtSiteDir.Size = New System.Drawing.Size(380, 21)
        Me.txtSiteDir.Name = "txtSiteDir"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.comIP)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtPort)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtHost)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 105)
        Me.GroupBox1.Size = New System.Drawing.Size(470, 115)
        Me.GroupBox1.Text = "바인딩"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 20)
        Me.Label3.Text = "IP 주소(&A):"
        Me.Label3.Name = "Label3"
        '
        'comIP
        '
        Me.comIP.Location = New System.Drawing.Point(14, 36)
        Me.comIP.Size = New System.Drawing.Size(200, 20)
        Me.comIP.Items.AddRange(New Object() {"지정하지 않은 모든 IP"})
        Me.comIP.Name = "comIP"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(230, 20)
        Me.Label4.Text = "포트(&O):"
        Me.Label4.Name = "Label4"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(232, 36)
        Me.txtPort.Size = New System.Drawing.Size(60, 21)
        Me.txtPort.Text = "21"
        Me.txtPort.Name = "txtPort"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 65)
        Me.Label5.Text = "가상 호스트(&V):"
        Me.Label5.Name = "Label5"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(14, 81)
        Me.txtHost.Size = New System.Drawing.Size(380, 21)
        Me.txtHost.Name = "txtHost"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoSSL1)
        Me.GroupBox2.Controls.Add(Me.rdoSSL2)
        Me.GroupBox2.Controls.Add(Me.rdoSSL3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 228)
        Me.GroupBox2.Size = New System.Drawing.Size(230, 95)
        Me.GroupBox2.Text = "SSL"
        Me.GroupBox2.Name = "GroupBox2"
        '
        'rdoSSL1
        '
        Me.rdoSSL1.AutoSize = True
        Me.rdoSSL1.Location = New System.Drawing.Point(12, 20)
        Me.rdoSSL1.Checked = True
        Me.rdoSSL1.Text = "SSL 없음(&L)"
        Me.rdoSSL1.Name = "rdoSSL1"
        '
        'rdoSSL2
        '
        Me.rdoSSL2.AutoSize = True
        Me.rdoSSL2.Location = New System.Drawing.Point(12, 44)
        Me.rdoSSL2.Text = "허용(&W)"
        Me.rdoSSL2.Name = "rdoSSL2"
        '
        'rdoSSL3
        '
        Me.rdoSSL3.AutoSize = True
        Me.rdoSSL3.Location = New System.Drawing.Point(12, 68)
        Me.rdoSSL3.Text = "필요(&R)"
        Me.rdoSSL3.Name = "rdoSSL3"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkAnon)
        Me.GroupBox3.Controls.Add(Me.chkBasic)
        Me.GroupBox3.Location = New System.Drawing.Point(252, 228)
        Me.GroupBox3.Size = New System.Drawing.Size(230, 95)
        Me.GroupBox3.Text = "인증"
        Me.GroupBox3.Name = "GroupBox3"
        '
        'chkAnon
        '
        Me.chkAnon.AutoSize = True
        Me.chkAnon.Location = New System.Drawing.Point(12, 20)
        Me.chkAnon.Text = "익명(&N)"
        Me.chkAnon.Name = "chkAnon"
        '
        'chkBasic
        '
        Me.chkBasic.AutoSize = True
        Me.chkBasic.Location = New System.Drawing.Point(12, 44)
        Me.chkBasic.Text = "기본(&B)"
        Me.chkBasic.Name = "chkBasic"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.comAllow)
        Me.GroupBox4.Controls.Add(Me.txtAllow)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.chkRead)
        Me.GroupBox4.Controls.Add(Me.chkWrite)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 330)
        Me.GroupBox4.Size = New System.Drawing.Size(470, 95)
        Me.GroupBox4.Text = "권한 부여"
        Me.GroupBox4.Name = "GroupBox4"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 20)
        Me.Label6.Text = "액세스 허용 대상(&C):"
        Me.Label6.Name = "Label6"
        '
        'comAllow
        '
        Me.comAllow.Location = New System.Drawing.Point(14, 36)
        Me.comAllow.Size = New System.Drawing.Size(200, 20)
        Me.comAllow.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comAllow.Items.AddRange(New Object() {"", "모든 사용자", "익명 사용자", "지정한 역할 또는 사용자 그룹", "지정한 사용자"})
        Me.comAllow.Name = "comAllow"
        '
        'txtAllow
        '
        Me.txtAllow.Location = New System.Drawing.Point(222, 36)
        Me.txtAllow.Size = New System.Drawing.Size(235, 21)
        Me.txtAllow.Name = "txtAllow"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 68)
        Me.Label7.Text = "사용 권한:"
        Me.Label7.Name = "Label7"
        '
        'chkRead
        '
        Me.chkRead.AutoSize = True
        Me.chkRead.Location = New System.Drawing.Point(90, 66)
        Me.chkRead.Text = "읽기(&D)"
        Me.chkRead.Name = "chkRead"
        '
        'chkWrite
        '
        Me.chkWrite.AutoSize = True
        Me.chkWrite.Location = New System.Drawing.Point(170, 66)
        Me.chkWrite.Text = "쓰기(&I)"
        Me.chkWrite.Name = "chkWrite"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(326, 435)
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.Text = "확인"
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(407, 435)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "취소"
        Me.btnCancel.Name = "btnCancel"
        '
        'frmAddFTP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 470)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSiteDir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddFTP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "FTP 사이트 추가"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSite As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSiteDir As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents comIP As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSSL1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSSL2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoSSL3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkAnon As System.Windows.Forms.CheckBox
    Friend WithEvents chkBasic As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents comAllow As System.Windows.Forms.ComboBox
    Friend WithEvents txtAllow As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkRead As System.Windows.Forms.CheckBox
    Friend WithEvents chkWrite As System.Windows.Forms.CheckBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
