<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditPTR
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
        Me.panHost = New System.Windows.Forms.Panel()
        Me.lblHost = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.txtDName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.panHost.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Location = New System.Drawing.Point(14, 8)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(445, 377)
        Me.tabMain.TabIndex = 21
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.panHost)
        Me.tabP1.Controls.Add(Me.btnFind)
        Me.tabP1.Controls.Add(Me.txtDName)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.txtName)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(437, 351)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "PTR(포인터)"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'panHost
        '
        Me.panHost.BackColor = System.Drawing.Color.White
        Me.panHost.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panHost.Controls.Add(Me.lblHost)
        Me.panHost.Controls.Add(Me.txtHost)
        Me.panHost.Enabled = False
        Me.panHost.Location = New System.Drawing.Point(12, 27)
        Me.panHost.Name = "panHost"
        Me.panHost.Size = New System.Drawing.Size(419, 27)
        Me.panHost.TabIndex = 19
        '
        'lblHost
        '
        Me.lblHost.Location = New System.Drawing.Point(3, 3)
        Me.lblHost.Name = "lblHost"
        Me.lblHost.Size = New System.Drawing.Size(130, 18)
        Me.lblHost.TabIndex = 0
        '
        'txtHost
        '
        Me.txtHost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtHost.Location = New System.Drawing.Point(139, 3)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.Size = New System.Drawing.Size(273, 14)
        Me.txtHost.TabIndex = 10
        '
        'btnFind
        '
        Me.btnFind.Enabled = False
        Me.btnFind.Location = New System.Drawing.Point(334, 120)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(97, 23)
        Me.btnFind.TabIndex = 18
        Me.btnFind.Text = "찾아보기(&B)..."
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtDName
        '
        Me.txtDName.Location = New System.Drawing.Point(12, 122)
        Me.txtDName.Name = "txtDName"
        Me.txtDName.Size = New System.Drawing.Size(316, 21)
        Me.txtDName.TabIndex = 14
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 12)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "호스트 이름(&H):"
        '
        'txtName
        '
        Me.txtName.Enabled = False
        Me.txtName.Location = New System.Drawing.Point(12, 73)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(419, 21)
        Me.txtName.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(186, 12)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "FQDN(정규화된 도메인 이름)(&U):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "호스트 IP 주소(&P):"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(373, 394)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 23)
        Me.btnCancel.TabIndex = 23
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(281, 394)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(86, 23)
        Me.btnOk.TabIndex = 22
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmEditPTR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(472, 428)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEditPTR"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.panHost.ResumeLayout(False)
        Me.panHost.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents panHost As System.Windows.Forms.Panel
    Friend WithEvents lblHost As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents txtDName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
