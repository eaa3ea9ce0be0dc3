<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmwebSite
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
        Me.btnApp = New System.Windows.Forms.Button
        Me.lblApp = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtSite = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnTest = New System.Windows.Forms.Button
        Me.btnUser = New System.Windows.Forms.Button
        Me.lblUser = New System.Windows.Forms.Label
        Me.btnSiteDir = New System.Windows.Forms.Button
        Me.txtSiteDir = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'btnApp
        '
        Me.btnApp.Enabled = False
        Me.btnApp.Location = New System.Drawing.Point(401, 23)
        Me.btnApp.Name = "btnApp"
        Me.btnApp.Size = New System.Drawing.Size(83, 23)
        Me.btnApp.TabIndex = 9
        Me.btnApp.Text = "선택(&E)..."
        Me.btnApp.UseVisualStyleBackColor = True
        '
        'lblApp
        '
        Me.lblApp.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblApp.Location = New System.Drawing.Point(218, 25)
        Me.lblApp.Name = "lblApp"
        Me.lblApp.Size = New System.Drawing.Size(177, 21)
        Me.lblApp.TabIndex = 8
        Me.lblApp.Text = "DefaultAppPool"
        Me.lblApp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(216, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(118, 12)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "응용 프로그램 풀(&L):"
        '
        'txtSite
        '
        Me.txtSite.Enabled = False
        Me.txtSite.Location = New System.Drawing.Point(14, 25)
        Me.txtSite.Name = "txtSite"
        Me.txtSite.Size = New System.Drawing.Size(190, 21)
        Me.txtSite.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "사이트 이름(&S):"
        '
        'btnTest
        '
        Me.btnTest.Enabled = False
        Me.btnTest.Location = New System.Drawing.Point(154, 128)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(101, 23)
        Me.btnTest.TabIndex = 15
        Me.btnTest.Text = "설정 테스트(&G)..."
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'btnUser
        '
        Me.btnUser.Enabled = False
        Me.btnUser.Location = New System.Drawing.Point(14, 128)
        Me.btnUser.Name = "btnUser"
        Me.btnUser.Size = New System.Drawing.Size(101, 23)
        Me.btnUser.TabIndex = 14
        Me.btnUser.Text = "연결 계정(&C)..."
        Me.btnUser.UseVisualStyleBackColor = True
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(12, 113)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(243, 12)
        Me.lblUser.TabIndex = 13
        Me.lblUser.Text = "통과 인증"
        '
        'btnSiteDir
        '
        Me.btnSiteDir.Enabled = False
        Me.btnSiteDir.Location = New System.Drawing.Point(300, 82)
        Me.btnSiteDir.Name = "btnSiteDir"
        Me.btnSiteDir.Size = New System.Drawing.Size(36, 23)
        Me.btnSiteDir.TabIndex = 12
        Me.btnSiteDir.Text = "..."
        Me.btnSiteDir.UseVisualStyleBackColor = True
        '
        'txtSiteDir
        '
        Me.txtSiteDir.Location = New System.Drawing.Point(14, 84)
        Me.txtSiteDir.Name = "txtSiteDir"
        Me.txtSiteDir.Size = New System.Drawing.Size(280, 21)
        Me.txtSiteDir.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 68)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(79, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "실제 경로(&P):"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(409, 178)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(328, 178)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 16
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmwebSite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 214)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnTest)
        Me.Controls.Add(Me.btnUser)
        Me.Controls.Add(Me.lblUser)
        Me.Controls.Add(Me.btnSiteDir)
        Me.Controls.Add(Me.txtSiteDir)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnApp)
        Me.Controls.Add(Me.lblApp)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtSite)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmwebSite"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "사이트 편집"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnApp As System.Windows.Forms.Button
    Friend WithEvents lblApp As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtSite As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnTest As System.Windows.Forms.Button
    Friend WithEvents btnUser As System.Windows.Forms.Button
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents btnSiteDir As System.Windows.Forms.Button
    Friend WithEvents txtSiteDir As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
