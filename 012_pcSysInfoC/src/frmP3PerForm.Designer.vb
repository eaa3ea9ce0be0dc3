<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmP3PerForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmP3PerForm))
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.chkListP1 = New System.Windows.Forms.CheckedListBox
        Me.rdoP1D = New System.Windows.Forms.RadioButton
        Me.rdoP1C = New System.Windows.Forms.RadioButton
        Me.rdoP1B = New System.Windows.Forms.RadioButton
        Me.rdoP1A = New System.Windows.Forms.RadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnP2SizeChange = New System.Windows.Forms.Button
        Me.lblP2Size = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoP2A2 = New System.Windows.Forms.RadioButton
        Me.rdoP2A1 = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabP3 = New System.Windows.Forms.TabPage
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnP3Del = New System.Windows.Forms.Button
        Me.btnP3Add = New System.Windows.Forms.Button
        Me.panP3 = New System.Windows.Forms.Panel
        Me.rdoP3B = New System.Windows.Forms.RadioButton
        Me.rdoP3A = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.tabP2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabP3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Location = New System.Drawing.Point(13, 13)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(417, 490)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.chkListP1)
        Me.tabP1.Controls.Add(Me.rdoP1D)
        Me.tabP1.Controls.Add(Me.rdoP1C)
        Me.tabP1.Controls.Add(Me.rdoP1B)
        Me.tabP1.Controls.Add(Me.rdoP1A)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 21)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(409, 465)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "시각 효과"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'chkListP1
        '
        Me.chkListP1.FormattingEnabled = True
        Me.chkListP1.Items.AddRange(New Object() {"도구 설명에 시각 효과 사용", "마우스 포인터 아래 그림자 표시", "마우스로 끄는 동안 창 내용 표시", "메뉴에 시각 효과 사용", "미끄러지듯 열리는 콤보 상자", "바탕 화면 구성 사용", "바탕 화면의 아이콘 레이블에 그림자 사용", "아이콘 대신 미리 보기로 표시", "작업 표시줄 및 시작 메뉴 애니메이션", "작업 표시줄 축소판 그림 미리 보기 저장", "창 및 단추에 시각 스타일 사용", "창 아래에 그림자 표시", "창을 최소화하거나 최대화할 때 애니메이션", "창의 제어 및 요소에 애니메이션 효과 주기", "천천히 스크롤되는 목록 상자", "클릭 후 메뉴 항목 천천히 지움", "투명한 선택 사각형 표시", "화면 글꼴의 가장자리 다듬기"})
        Me.chkListP1.Location = New System.Drawing.Point(19, 147)
        Me.chkListP1.Name = "chkListP1"
        Me.chkListP1.Size = New System.Drawing.Size(368, 308)
        Me.chkListP1.TabIndex = 5
        '
        'rdoP1D
        '
        Me.rdoP1D.AutoSize = True
        Me.rdoP1D.Location = New System.Drawing.Point(19, 124)
        Me.rdoP1D.Name = "rdoP1D"
        Me.rdoP1D.Size = New System.Drawing.Size(106, 16)
        Me.rdoP1D.TabIndex = 4
        Me.rdoP1D.Text = "사용자 지정(&C)"
        Me.rdoP1D.UseVisualStyleBackColor = True
        '
        'rdoP1C
        '
        Me.rdoP1C.AutoSize = True
        Me.rdoP1C.Location = New System.Drawing.Point(19, 102)
        Me.rdoP1C.Name = "rdoP1C"
        Me.rdoP1C.Size = New System.Drawing.Size(145, 16)
        Me.rdoP1C.TabIndex = 3
        Me.rdoP1C.Text = "최적 성능으로 조정(&P)"
        Me.rdoP1C.UseVisualStyleBackColor = True
        '
        'rdoP1B
        '
        Me.rdoP1B.AutoSize = True
        Me.rdoP1B.Location = New System.Drawing.Point(19, 80)
        Me.rdoP1B.Name = "rdoP1B"
        Me.rdoP1B.Size = New System.Drawing.Size(145, 16)
        Me.rdoP1B.TabIndex = 2
        Me.rdoP1B.Text = "최적 모양으로 조정(&B)"
        Me.rdoP1B.UseVisualStyleBackColor = True
        '
        'rdoP1A
        '
        Me.rdoP1A.AutoSize = True
        Me.rdoP1A.Location = New System.Drawing.Point(19, 58)
        Me.rdoP1A.Name = "rdoP1A"
        Me.rdoP1A.Size = New System.Drawing.Size(280, 16)
        Me.rdoP1A.TabIndex = 1
        Me.rdoP1A.Text = "내 컴퓨터에 가장 좋은 설정을 자동으로 선택(&L)"
        Me.rdoP1A.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(17, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "이 컴퓨터에서 Windows의 모양 및 성능에 사용할 설정을 선택하십시오."
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.GroupBox2)
        Me.tabP2.Controls.Add(Me.GroupBox1)
        Me.tabP2.Location = New System.Drawing.Point(4, 21)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(409, 465)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "고급"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnP2SizeChange)
        Me.GroupBox2.Controls.Add(Me.lblP2Size)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(378, 110)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "가상 메모리"
        '
        'btnP2SizeChange
        '
        Me.btnP2SizeChange.Location = New System.Drawing.Point(280, 75)
        Me.btnP2SizeChange.Name = "btnP2SizeChange"
        Me.btnP2SizeChange.Size = New System.Drawing.Size(87, 23)
        Me.btnP2SizeChange.TabIndex = 5
        Me.btnP2SizeChange.Text = "변경(&C)..."
        Me.btnP2SizeChange.UseVisualStyleBackColor = True
        '
        'lblP2Size
        '
        Me.lblP2Size.Location = New System.Drawing.Point(256, 53)
        Me.lblP2Size.Name = "lblP2Size"
        Me.lblP2Size.Size = New System.Drawing.Size(100, 12)
        Me.lblP2Size.TabIndex = 2
        Me.lblP2Size.Text = "2048MB"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(18, 53)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(209, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "모든 드라이브의 총 페이징 파일 크기:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(354, 27)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "페이징 파일은 Windows에서 RAM처럼 사용하는 하드 디스크의 영역입니다."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoP2A2)
        Me.GroupBox1.Controls.Add(Me.rdoP2A1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(378, 99)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "프로세서 사용 계획"
        '
        'rdoP2A2
        '
        Me.rdoP2A2.AutoSize = True
        Me.rdoP2A2.Location = New System.Drawing.Point(163, 67)
        Me.rdoP2A2.Name = "rdoP2A2"
        Me.rdoP2A2.Size = New System.Drawing.Size(141, 16)
        Me.rdoP2A2.TabIndex = 3
        Me.rdoP2A2.Text = "백그라운드 서비스(&S)"
        Me.rdoP2A2.UseVisualStyleBackColor = True
        '
        'rdoP2A1
        '
        Me.rdoP2A1.AutoSize = True
        Me.rdoP2A1.Checked = True
        Me.rdoP2A1.Location = New System.Drawing.Point(20, 67)
        Me.rdoP2A1.Name = "rdoP2A1"
        Me.rdoP2A1.Size = New System.Drawing.Size(89, 16)
        Me.rdoP2A1.TabIndex = 2
        Me.rdoP2A1.TabStop = True
        Me.rdoP2A1.Text = "프로그램(&P)"
        Me.rdoP2A1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(18, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(169, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "다음의 최적 성능을 위해 조정:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(277, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "프로세서 리소스를 할당하는 방법을 선택하십시오."
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.Label6)
        Me.tabP3.Controls.Add(Me.btnP3Del)
        Me.tabP3.Controls.Add(Me.btnP3Add)
        Me.tabP3.Controls.Add(Me.panP3)
        Me.tabP3.Controls.Add(Me.rdoP3B)
        Me.tabP3.Controls.Add(Me.rdoP3A)
        Me.tabP3.Controls.Add(Me.Label15)
        Me.tabP3.Controls.Add(Me.PictureBox4)
        Me.tabP3.Location = New System.Drawing.Point(4, 21)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(409, 465)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "데이터 실행 방지(DEP)"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(12, 354)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(357, 21)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "컴퓨터의 프로세서가 하드웨어 기반 DEP를 지원합니다."
        '
        'btnP3Del
        '
        Me.btnP3Del.Enabled = False
        Me.btnP3Del.Location = New System.Drawing.Point(305, 319)
        Me.btnP3Del.Name = "btnP3Del"
        Me.btnP3Del.Size = New System.Drawing.Size(88, 23)
        Me.btnP3Del.TabIndex = 11
        Me.btnP3Del.Text = "제거(&E)"
        Me.btnP3Del.UseVisualStyleBackColor = True
        '
        'btnP3Add
        '
        Me.btnP3Add.Enabled = False
        Me.btnP3Add.Location = New System.Drawing.Point(211, 319)
        Me.btnP3Add.Name = "btnP3Add"
        Me.btnP3Add.Size = New System.Drawing.Size(88, 23)
        Me.btnP3Add.TabIndex = 10
        Me.btnP3Add.Text = "추가(&D)..."
        Me.btnP3Add.UseVisualStyleBackColor = True
        '
        'panP3
        '
        Me.panP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panP3.Location = New System.Drawing.Point(14, 141)
        Me.panP3.Name = "panP3"
        Me.panP3.Size = New System.Drawing.Size(379, 172)
        Me.panP3.TabIndex = 9
        '
        'rdoP3B
        '
        Me.rdoP3B.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoP3B.Location = New System.Drawing.Point(14, 105)
        Me.rdoP3B.Name = "rdoP3B"
        Me.rdoP3B.Size = New System.Drawing.Size(368, 29)
        Me.rdoP3B.TabIndex = 8
        Me.rdoP3B.Text = "데이터 실행 방지(DEP)를 사용자가 직접 선택한 항목을 제외한 모든 프로그램 및 서비스에 사용(&U)"
        Me.rdoP3B.UseVisualStyleBackColor = True
        '
        'rdoP3A
        '
        Me.rdoP3A.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoP3A.Checked = True
        Me.rdoP3A.Location = New System.Drawing.Point(14, 70)
        Me.rdoP3A.Name = "rdoP3A"
        Me.rdoP3A.Size = New System.Drawing.Size(368, 29)
        Me.rdoP3A.TabIndex = 7
        Me.rdoP3A.TabStop = True
        Me.rdoP3A.Text = "데이터 실행 방지(DEP)를 필수 Windows 프로그램 및 서비스에만 사용(&T)"
        Me.rdoP3A.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(72, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(334, 32)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "데이터 실행 방지(Data Execution Prevention)는 바이러스 및 다른 보안 문제로부터 손상을 방지해 줍니다."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(14, 24)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(355, 509)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 6
        Me.btnApply.Text = "적용"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(274, 509)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(193, 509)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmP3PerForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 545)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmP3PerForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "성능 옵션"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.tabP2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabP3.ResumeLayout(False)
        Me.tabP3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents rdoP1D As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP1C As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP1B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP1A As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents chkListP1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdoP2A2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP2A1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnP2SizeChange As System.Windows.Forms.Button
    Friend WithEvents lblP2Size As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents rdoP3A As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnP3Del As System.Windows.Forms.Button
    Friend WithEvents btnP3Add As System.Windows.Forms.Button
    Friend WithEvents panP3 As System.Windows.Forms.Panel
    Friend WithEvents rdoP3B As System.Windows.Forms.RadioButton
End Class
