<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddWeb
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
        Me.lblApp = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSiteDir = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.comBind = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.comIP = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtHost = New System.Windows.Forms.TextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Text = "사이트 이름(&S):"
        Me.Label1.Name = "Label1"
        '
        'txtSite
        '
        Me.txtSite.Location = New System.Drawing.Point(14, 25)
        Me.txtSite.Size = New System.Drawing.Size(190, 21)
        Me.txtSite.Name = "txtSite"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 9)
        Me.Label2.Text = "응용 프로그램 풀(&L):"
        Me.Label2.Name = "Label2"
        '
        'lblApp
        '
        Me.lblApp.Location = New System.Drawing.Point(218, 25)
        Me.lblApp.Size = New System.Drawing.Size(177, 21)
        Me.lblApp.Text = "DefaultAppPool"
        Me.lblApp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblApp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblApp.Name = "lblApp"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 60)
        Me.Label3.Text = "실제 경로(&P):"
        Me.Label3.Name = "Label3"
        '
        'txtSiteDir
        '
        Me.txtSiteDir.Location = New System.Drawing.Point(14, 76)
        Me.txtSiteDir.Size = New System.Drawing.Size(380, 21)
        Me.txtSiteDir.Name = "txtSiteDir"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.comBind)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.comIP)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtPort)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 112)
        Me.GroupBox1.Size = New System.Drawing.Size(470, 70)
        Me.GroupBox1.Text = "바인딩"
        Me.GroupBox1.Name = "GroupBox1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 20)
        Me.Label4.Text = "종류(&T):"
        Me.Label4.Name = "Label4"
        '
        'comBind
        '
        Me.comBind.Location = New System.Drawing.Point(14, 36)
        Me.comBind.Size = New System.Drawing.Size(80, 20)
        Me.comBind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comBind.Items.AddRange(New Object() {"http", "https"})
        Me.comBind.Name = "comBind"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(105, 20)
        Me.Label5.Text = "IP 주소(&I):"
        Me.Label5.Name = "Label5"
        '
        'comIP
        '
        Me.comIP.Location = New System.Drawing.Point(107, 36)
        Me.comIP.Size = New System.Drawing.Size(200, 20)
        Me.comIP.Items.AddRange(New Object() {"지정하지 않은 모든 IP"})
        Me.comIP.Name = "comIP"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(320, 20)
        Me.Label6.Text = "포트(&O):"
        Me.Label6.Name = "Label6"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(322, 36)
        Me.txtPort.Size = New System.Drawing.Size(60, 21)
        Me.txtPort.Text = "80"
        Me.txtPort.Name = "txtPort"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 195)
        Me.Label7.Text = "호스트 이름(&H):"
        Me.Label7.Name = "Label7"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(14, 211)
        Me.txtHost.Size = New System.Drawing.Size(380, 21)
        Me.txtHost.Name = "txtHost"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(326, 255)
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.Text = "확인"
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(407, 255)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "취소"
        Me.btnCancel.Name = "btnCancel"
        '
        'frmAddWeb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(494, 290)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblApp)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSiteDir)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtHost)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddWeb"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "웹 사이트 추가"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSite As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblApp As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSiteDir As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents comBind As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents comIP As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
