<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTab3P1P2B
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTab3P1P2B))
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tabKey = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoKey1 = New System.Windows.Forms.RadioButton
        Me.rdoKey2 = New System.Windows.Forms.RadioButton
        Me.rdoKey3 = New System.Windows.Forms.RadioButton
        Me.chkKey4 = New System.Windows.Forms.CheckBox
        Me.chkKey5 = New System.Windows.Forms.CheckBox
        Me.tabKey.SuspendLayout()
        Me.tabP1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(333, 254)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(252, 254)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'tabKey
        '
        Me.tabKey.Controls.Add(Me.tabP1)
        Me.tabKey.Location = New System.Drawing.Point(13, 13)
        Me.tabKey.Name = "tabKey"
        Me.tabKey.SelectedIndex = 0
        Me.tabKey.Size = New System.Drawing.Size(395, 235)
        Me.tabKey.TabIndex = 10
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.chkKey5)
        Me.tabP1.Controls.Add(Me.chkKey4)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Controls.Add(Me.PictureBox1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(387, 209)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "한글 입력기 설정"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(18, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoKey3)
        Me.GroupBox1.Controls.Add(Me.rdoKey2)
        Me.GroupBox1.Controls.Add(Me.rdoKey1)
        Me.GroupBox1.Location = New System.Drawing.Point(82, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(192, 92)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "자판 선택"
        '
        'rdoKey1
        '
        Me.rdoKey1.AutoSize = True
        Me.rdoKey1.Checked = True
        Me.rdoKey1.Location = New System.Drawing.Point(11, 21)
        Me.rdoKey1.Name = "rdoKey1"
        Me.rdoKey1.Size = New System.Drawing.Size(103, 16)
        Me.rdoKey1.TabIndex = 0
        Me.rdoKey1.TabStop = True
        Me.rdoKey1.Text = "두벌식 자판(&2)"
        Me.rdoKey1.UseVisualStyleBackColor = True
        '
        'rdoKey2
        '
        Me.rdoKey2.AutoSize = True
        Me.rdoKey2.Location = New System.Drawing.Point(11, 43)
        Me.rdoKey2.Name = "rdoKey2"
        Me.rdoKey2.Size = New System.Drawing.Size(125, 16)
        Me.rdoKey2.TabIndex = 1
        Me.rdoKey2.Text = "세벌식 390 자판(&3)"
        Me.rdoKey2.UseVisualStyleBackColor = True
        '
        'rdoKey3
        '
        Me.rdoKey3.AutoSize = True
        Me.rdoKey3.Location = New System.Drawing.Point(11, 65)
        Me.rdoKey3.Name = "rdoKey3"
        Me.rdoKey3.Size = New System.Drawing.Size(132, 16)
        Me.rdoKey3.TabIndex = 2
        Me.rdoKey3.Text = "세벌식 최종 자판(&F)"
        Me.rdoKey3.UseVisualStyleBackColor = True
        '
        'chkKey4
        '
        Me.chkKey4.AutoSize = True
        Me.chkKey4.Location = New System.Drawing.Point(82, 125)
        Me.chkKey4.Name = "chkKey4"
        Me.chkKey4.Size = New System.Drawing.Size(162, 16)
        Me.chkKey4.TabIndex = 2
        Me.chkKey4.Text = "삭제할 때 자소 단위로(&D)"
        Me.chkKey4.UseVisualStyleBackColor = True
        '
        'chkKey5
        '
        Me.chkKey5.AutoSize = True
        Me.chkKey5.Location = New System.Drawing.Point(82, 147)
        Me.chkKey5.Name = "chkKey5"
        Me.chkKey5.Size = New System.Drawing.Size(142, 16)
        Me.chkKey5.TabIndex = 3
        Me.chkKey5.Text = "확장한자 입력하기(&E)"
        Me.chkKey5.UseVisualStyleBackColor = True
        '
        'frmTab3P1P2B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(422, 289)
        Me.Controls.Add(Me.tabKey)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTab3P1P2B"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "한글 입력기"
        Me.tabKey.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tabKey As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKey5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkKey4 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKey3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKey2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKey1 As System.Windows.Forms.RadioButton
End Class
