<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebBindAdd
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
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.comIP = New System.Windows.Forms.ComboBox()
        Me.comBind = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(286, 163)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 17
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 107)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(298, 12)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "예: www.contoso.com 또는 marketing.contoso.com"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(14, 74)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(303, 21)
        Me.txtHost.TabIndex = 25
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(91, 12)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "호스트 이름(&H):"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(353, 25)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.Size = New System.Drawing.Size(65, 21)
        Me.txtPort.TabIndex = 23
        Me.txtPort.Text = "80"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(367, 163)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 20
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(351, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 12)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "포트(&O):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(139, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "IP 주소(&I):"
        '
        'comIP
        '
        Me.comIP.FormattingEnabled = True
        Me.comIP.Items.AddRange(New Object() {"지정하지 않은 모든 IP", "192.168.10.10", "203.0.113.10"})
        Me.comIP.Location = New System.Drawing.Point(141, 25)
        Me.comIP.Name = "comIP"
        Me.comIP.Size = New System.Drawing.Size(206, 20)
        Me.comIP.TabIndex = 19
        '
        'comBind
        '
        Me.comBind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comBind.FormattingEnabled = True
        Me.comBind.Items.AddRange(New Object() {"http", "https", "ftp"})
        Me.comBind.Location = New System.Drawing.Point(14, 25)
        Me.comBind.Name = "comBind"
        Me.comBind.Size = New System.Drawing.Size(121, 20)
        Me.comBind.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 12)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "종류(&T):"
        '
        'frmWebBindAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(457, 199)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtHost)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.comIP)
        Me.Controls.Add(Me.comBind)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWebBindAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "사이트 바인딩 추가"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comIP As System.Windows.Forms.ComboBox
    Friend WithEvents comBind As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
