<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOffSet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOffSet))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.rdo1 = New System.Windows.Forms.RadioButton()
        Me.chk1 = New System.Windows.Forms.CheckBox()
        Me.rdo2 = New System.Windows.Forms.RadioButton()
        Me.rdo3 = New System.Windows.Forms.RadioButton()
        Me.chk3 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 29)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(67, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(396, 29)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "오프라인 상태의 사용자가 사용할 수 있는 파일 및 프로그램을 선택할 수 있습니다."
        '
        'rdo1
        '
        Me.rdo1.AutoSize = True
        Me.rdo1.Location = New System.Drawing.Point(12, 67)
        Me.rdo1.Name = "rdo1"
        Me.rdo1.Size = New System.Drawing.Size(398, 16)
        Me.rdo1.TabIndex = 2
        Me.rdo1.TabStop = True
        Me.rdo1.Text = "사용자가 지정한 파일 및 프로그램만 오프라인에서 사용할 수 있음(&O)"
        Me.rdo1.UseVisualStyleBackColor = True
        '
        'chk1
        '
        Me.chk1.AutoSize = True
        Me.chk1.Enabled = False
        Me.chk1.Location = New System.Drawing.Point(34, 98)
        Me.chk1.Name = "chk1"
        Me.chk1.Size = New System.Drawing.Size(147, 16)
        Me.chk1.TabIndex = 3
        Me.chk1.Text = "BranchCache 사용(&E)"
        Me.chk1.UseVisualStyleBackColor = True
        '
        'rdo2
        '
        Me.rdo2.AutoSize = True
        Me.rdo2.Location = New System.Drawing.Point(12, 120)
        Me.rdo2.Name = "rdo2"
        Me.rdo2.Size = New System.Drawing.Size(386, 16)
        Me.rdo2.TabIndex = 4
        Me.rdo2.TabStop = True
        Me.rdo2.Text = "공유 폴더의 파일 또는 프로그램을 오프라인에서 사용할 수 없음(&N)"
        Me.rdo2.UseVisualStyleBackColor = True
        '
        'rdo3
        '
        Me.rdo3.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdo3.Location = New System.Drawing.Point(12, 157)
        Me.rdo3.Name = "rdo3"
        Me.rdo3.Size = New System.Drawing.Size(451, 33)
        Me.rdo3.TabIndex = 5
        Me.rdo3.TabStop = True
        Me.rdo3.Text = "사용자가 공유 폴더에서 열어 놓은 모든 파일 및 프로그램을 오프라인에서 사용 할 " & _
            "수 있게 자동으로 설정(&A)"
        Me.rdo3.UseVisualStyleBackColor = True
        '
        'chk3
        '
        Me.chk3.AutoSize = True
        Me.chk3.Enabled = False
        Me.chk3.Location = New System.Drawing.Point(34, 203)
        Me.chk3.Name = "chk3"
        Me.chk3.Size = New System.Drawing.Size(106, 16)
        Me.chk3.TabIndex = 6
        Me.chk3.Text = "성능 최적화(&P)"
        Me.chk3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(67, 237)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(396, 29)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "이 옵션을 선택하기 전에 도움말에서 자세한 내용을 검토하는 것이 좋습니다."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(10, 279)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(453, 29)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "캐싱에 대한 자세한 내용은 오프라인에서 공유 리소스를 사용할 수 있는지 여부 구성을 참조하" & _
            "십시오."
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(388, 322)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 72
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(307, 322)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 71
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(34, 237)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 73
        Me.PictureBox2.TabStop = False
        '
        'frmOffSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(474, 357)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chk3)
        Me.Controls.Add(Me.rdo3)
        Me.Controls.Add(Me.rdo2)
        Me.Controls.Add(Me.chk1)
        Me.Controls.Add(Me.rdo1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOffSet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "오프라인 설정"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents rdo1 As System.Windows.Forms.RadioButton
    Friend WithEvents chk1 As System.Windows.Forms.CheckBox
    Friend WithEvents rdo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo3 As System.Windows.Forms.RadioButton
    Friend WithEvents chk3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
