<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiskmgrDriveAdd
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
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnDir = New System.Windows.Forms.Button()
        Me.txtDrive = New System.Windows.Forms.TextBox()
        Me.comDrive = New System.Windows.Forms.ComboBox()
        Me.rdoDriveB = New System.Windows.Forms.RadioButton()
        Me.rdoDriveA = New System.Windows.Forms.RadioButton()
        Me.lblDrive = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(343, 137)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(73, 23)
        Me.btnCancel.TabIndex = 26
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(264, 137)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(73, 23)
        Me.btnOk.TabIndex = 25
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnDir
        '
        Me.btnDir.Enabled = False
        Me.btnDir.Location = New System.Drawing.Point(319, 89)
        Me.btnDir.Name = "btnDir"
        Me.btnDir.Size = New System.Drawing.Size(97, 23)
        Me.btnDir.TabIndex = 24
        Me.btnDir.Text = "찾아보기(&B)..."
        Me.btnDir.UseVisualStyleBackColor = True
        '
        'txtDrive
        '
        Me.txtDrive.Enabled = False
        Me.txtDrive.Location = New System.Drawing.Point(34, 89)
        Me.txtDrive.Name = "txtDrive"
        Me.txtDrive.Size = New System.Drawing.Size(279, 21)
        Me.txtDrive.TabIndex = 23
        '
        'comDrive
        '
        Me.comDrive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comDrive.FormattingEnabled = True
        Me.comDrive.Location = New System.Drawing.Point(208, 44)
        Me.comDrive.Name = "comDrive"
        Me.comDrive.Size = New System.Drawing.Size(63, 20)
        Me.comDrive.TabIndex = 22
        '
        'rdoDriveB
        '
        Me.rdoDriveB.AutoSize = True
        Me.rdoDriveB.Enabled = False
        Me.rdoDriveB.Location = New System.Drawing.Point(15, 66)
        Me.rdoDriveB.Name = "rdoDriveB"
        Me.rdoDriveB.Size = New System.Drawing.Size(204, 16)
        Me.rdoDriveB.TabIndex = 21
        Me.rdoDriveB.Text = "비어 있는 NTFS 폴더에 탑재(&M):"
        Me.rdoDriveB.UseVisualStyleBackColor = True
        '
        'rdoDriveA
        '
        Me.rdoDriveA.AutoSize = True
        Me.rdoDriveA.Checked = True
        Me.rdoDriveA.Location = New System.Drawing.Point(15, 44)
        Me.rdoDriveA.Name = "rdoDriveA"
        Me.rdoDriveA.Size = New System.Drawing.Size(149, 16)
        Me.rdoDriveA.TabIndex = 20
        Me.rdoDriveA.TabStop = True
        Me.rdoDriveA.Text = "드라이브 문자 할당(&A):"
        Me.rdoDriveA.UseVisualStyleBackColor = True
        '
        'lblDrive
        '
        Me.lblDrive.Location = New System.Drawing.Point(13, 12)
        Me.lblDrive.Name = "lblDrive"
        Me.lblDrive.Size = New System.Drawing.Size(245, 12)
        Me.lblDrive.TabIndex = 19
        Me.lblDrive.Text = "새 드라이브 문자 또는 경로를 입력하십시오."
        '
        'frmDiskmgrDriveAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(428, 172)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnDir)
        Me.Controls.Add(Me.txtDrive)
        Me.Controls.Add(Me.comDrive)
        Me.Controls.Add(Me.rdoDriveB)
        Me.Controls.Add(Me.rdoDriveA)
        Me.Controls.Add(Me.lblDrive)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDiskmgrDriveAdd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "드라이브 문자 또는 경로를 변경하십시오."
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnDir As System.Windows.Forms.Button
    Friend WithEvents txtDrive As System.Windows.Forms.TextBox
    Friend WithEvents comDrive As System.Windows.Forms.ComboBox
    Friend WithEvents rdoDriveB As System.Windows.Forms.RadioButton
    Friend WithEvents rdoDriveA As System.Windows.Forms.RadioButton
    Friend WithEvents lblDrive As System.Windows.Forms.Label

End Class
