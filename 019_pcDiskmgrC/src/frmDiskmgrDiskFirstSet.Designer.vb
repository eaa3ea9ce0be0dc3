<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiskmgrDiskFirstSet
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
        Me.chkDisk = New System.Windows.Forms.CheckedListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdoDiskA = New System.Windows.Forms.RadioButton()
        Me.rdiDiskB = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(429, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "논리 디스크 관리자가 디스크에 액세스하기 전에 디스크를 초기화 해야 합니다."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "디스크 선택(&S):"
        '
        'chkDisk
        '
        Me.chkDisk.FormattingEnabled = True
        Me.chkDisk.Location = New System.Drawing.Point(15, 65)
        Me.chkDisk.Name = "chkDisk"
        Me.chkDisk.Size = New System.Drawing.Size(427, 68)
        Me.chkDisk.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(205, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "선택한 디스크에 사용할 파티션 형식:"
        '
        'rdoDiskA
        '
        Me.rdoDiskA.AutoSize = True
        Me.rdoDiskA.Checked = True
        Me.rdoDiskA.Location = New System.Drawing.Point(15, 163)
        Me.rdoDiskA.Name = "rdoDiskA"
        Me.rdoDiskA.Size = New System.Drawing.Size(185, 16)
        Me.rdoDiskA.TabIndex = 4
        Me.rdoDiskA.TabStop = True
        Me.rdoDiskA.Text = "MBR(마스트 부트 레코드)(&M)"
        Me.rdoDiskA.UseVisualStyleBackColor = True
        '
        'rdiDiskB
        '
        Me.rdiDiskB.AutoSize = True
        Me.rdiDiskB.Enabled = False
        Me.rdiDiskB.Location = New System.Drawing.Point(15, 185)
        Me.rdiDiskB.Name = "rdiDiskB"
        Me.rdiDiskB.Size = New System.Drawing.Size(185, 16)
        Me.rdiDiskB.TabIndex = 5
        Me.rdiDiskB.Text = "GPT(GUID 파티션 테이블)(&G)"
        Me.rdiDiskB.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(429, 40)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "참고: 이전 버전의 Windows는 모두 GPT 파티션 스타일은 인식하지 못합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2TB 보다 큰 디스크 또는 Itanium 기반 컴퓨터에서 사용되는 디스크" & _
            "에 사용하는 것이 좋습니다."
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(367, 276)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(286, 276)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmDiskmgrDiskFirstSet
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(458, 311)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.rdiDiskB)
        Me.Controls.Add(Me.rdoDiskA)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.chkDisk)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDiskmgrDiskFirstSet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "디스크 초기화"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkDisk As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rdoDiskA As System.Windows.Forms.RadioButton
    Friend WithEvents rdiDiskB As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
