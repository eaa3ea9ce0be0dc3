<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew))
        Me.panStep1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.panStep2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.btnStep1Dir = New System.Windows.Forms.Button()
        Me.txtStep1Dir = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtStep1Server = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.panStep3 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtStep3Value1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtStep3Help = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtStep3netDir = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnStep3Value = New System.Windows.Forms.Button()
        Me.txtStep3Name = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.panStep4 = New System.Windows.Forms.Panel()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rdoStep4D = New System.Windows.Forms.RadioButton()
        Me.rdoStep4C = New System.Windows.Forms.RadioButton()
        Me.rdoStep4B = New System.Windows.Forms.RadioButton()
        Me.rdoStep4A = New System.Windows.Forms.RadioButton()
        Me.btnStep4D = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.panStep5 = New System.Windows.Forms.Panel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.chkStep5 = New System.Windows.Forms.CheckBox()
        Me.txtStep5Msg2 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtStep5Msg1 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.panStep1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.panStep3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.panStep4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.panStep5.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panStep1
        '
        Me.panStep1.BackColor = System.Drawing.Color.White
        Me.panStep1.Controls.Add(Me.Label2)
        Me.panStep1.Controls.Add(Me.Label1)
        Me.panStep1.Controls.Add(Me.PictureBox1)
        Me.panStep1.Location = New System.Drawing.Point(367, 362)
        Me.panStep1.Name = "panStep1"
        Me.panStep1.Size = New System.Drawing.Size(220, 16)
        Me.panStep1.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(206, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 159)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(205, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(223, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "공유 폴더 만들기 마법사 시작"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(164, 294)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(512, 310)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 14
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(417, 310)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 13
        Me.btnNext.Text = "다음(&N) >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(342, 310)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 12
        Me.btnBack.Text = "< 뒤로(&B)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'panStep2
        '
        Me.panStep2.BackColor = System.Drawing.Color.White
        Me.panStep2.Controls.Add(Me.PictureBox2)
        Me.panStep2.Controls.Add(Me.Panel4)
        Me.panStep2.Controls.Add(Me.Label12)
        Me.panStep2.Controls.Add(Me.Label13)
        Me.panStep2.Location = New System.Drawing.Point(349, 384)
        Me.panStep2.Name = "panStep2"
        Me.panStep2.Size = New System.Drawing.Size(120, 21)
        Me.panStep2.TabIndex = 15
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(542, 9)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.btnStep1Dir)
        Me.Panel4.Controls.Add(Me.txtStep1Dir)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.txtStep1Server)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(0, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(603, 273)
        Me.Panel4.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(129, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "C:\Docs\Public"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(23, 135)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 12)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "예:"
        '
        'btnStep1Dir
        '
        Me.btnStep1Dir.Enabled = False
        Me.btnStep1Dir.Location = New System.Drawing.Point(461, 99)
        Me.btnStep1Dir.Name = "btnStep1Dir"
        Me.btnStep1Dir.Size = New System.Drawing.Size(96, 23)
        Me.btnStep1Dir.TabIndex = 19
        Me.btnStep1Dir.Text = "찾아보기(&O)..."
        Me.btnStep1Dir.UseVisualStyleBackColor = True
        '
        'txtStep1Dir
        '
        Me.txtStep1Dir.Location = New System.Drawing.Point(131, 101)
        Me.txtStep1Dir.Name = "txtStep1Dir"
        Me.txtStep1Dir.Size = New System.Drawing.Size(324, 21)
        Me.txtStep1Dir.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(23, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 12)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "폴더 경로(&F):"
        '
        'txtStep1Server
        '
        Me.txtStep1Server.Location = New System.Drawing.Point(131, 16)
        Me.txtStep1Server.Name = "txtStep1Server"
        Me.txtStep1Server.ReadOnly = True
        Me.txtStep1Server.Size = New System.Drawing.Size(426, 21)
        Me.txtStep1Server.TabIndex = 16
        Me.txtStep1Server.Text = "FILEHOST01"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(23, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 12)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "컴퓨터 이름(&C):"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(23, 65)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(534, 25)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "공유할 폴더의 경로를 입력하거나, [찾아보기]를 클릭하고 폴더를 선택 또는 새 폴더를 추가하십시오."
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(49, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(489, 25)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "공유할 폴더의 경로를 지정하십시오."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.Location = New System.Drawing.Point(23, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(62, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "폴더 경로"
        '
        'panStep3
        '
        Me.panStep3.BackColor = System.Drawing.Color.White
        Me.panStep3.Controls.Add(Me.PictureBox3)
        Me.panStep3.Controls.Add(Me.Panel2)
        Me.panStep3.Controls.Add(Me.Label15)
        Me.panStep3.Controls.Add(Me.Label16)
        Me.panStep3.Location = New System.Drawing.Point(12, 12)
        Me.panStep3.Name = "panStep3"
        Me.panStep3.Size = New System.Drawing.Size(589, 276)
        Me.panStep3.TabIndex = 16
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(542, 9)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.txtStep3Value1)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.txtStep3Help)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.txtStep3netDir)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.btnStep3Value)
        Me.Panel2.Controls.Add(Me.txtStep3Name)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Location = New System.Drawing.Point(0, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(603, 273)
        Me.Panel2.TabIndex = 3
        '
        'txtStep3Value1
        '
        Me.txtStep3Value1.Location = New System.Drawing.Point(131, 131)
        Me.txtStep3Value1.Name = "txtStep3Value1"
        Me.txtStep3Value1.ReadOnly = True
        Me.txtStep3Value1.Size = New System.Drawing.Size(323, 21)
        Me.txtStep3Value1.TabIndex = 27
        Me.txtStep3Value1.Text = "오프라인에서 사용 가능한 선택된 파일 및 프로그램"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(23, 134)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(99, 12)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "오프라인 설정&O):"
        '
        'txtStep3Help
        '
        Me.txtStep3Help.Location = New System.Drawing.Point(131, 104)
        Me.txtStep3Help.Name = "txtStep3Help"
        Me.txtStep3Help.Size = New System.Drawing.Size(426, 21)
        Me.txtStep3Help.TabIndex = 25
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(23, 107)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(51, 12)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "설명(&D):"
        '
        'txtStep3netDir
        '
        Me.txtStep3netDir.Location = New System.Drawing.Point(131, 77)
        Me.txtStep3netDir.Name = "txtStep3netDir"
        Me.txtStep3netDir.ReadOnly = True
        Me.txtStep3netDir.Size = New System.Drawing.Size(426, 21)
        Me.txtStep3netDir.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(23, 80)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 12)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "공유 경로(&P):"
        '
        'btnStep3Value
        '
        Me.btnStep3Value.Location = New System.Drawing.Point(461, 129)
        Me.btnStep3Value.Name = "btnStep3Value"
        Me.btnStep3Value.Size = New System.Drawing.Size(96, 23)
        Me.btnStep3Value.TabIndex = 19
        Me.btnStep3Value.Text = "변경(&C)..."
        Me.btnStep3Value.UseVisualStyleBackColor = True
        '
        'txtStep3Name
        '
        Me.txtStep3Name.Location = New System.Drawing.Point(131, 50)
        Me.txtStep3Name.Name = "txtStep3Name"
        Me.txtStep3Name.Size = New System.Drawing.Size(426, 21)
        Me.txtStep3Name.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(23, 53)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 12)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "공유 이름(&S):"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(23, 14)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(534, 25)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "사용자를 위해 공유에 관한 정보를 입력하십시오. 오프라인 상태에서 사용자가 콘텐츠를 사용하는 벙법을 수정하려면 [변경]을 클릭하십시오."
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(49, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(489, 25)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "네트워크상에서 이 공유를 보고 사용할 수 있는 방법을 지정하십시오."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.Location = New System.Drawing.Point(23, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(116, 12)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "이름, 설명 및 설정"
        '
        'panStep4
        '
        Me.panStep4.BackColor = System.Drawing.Color.White
        Me.panStep4.Controls.Add(Me.PictureBox4)
        Me.panStep4.Controls.Add(Me.Panel3)
        Me.panStep4.Controls.Add(Me.Label22)
        Me.panStep4.Controls.Add(Me.Label23)
        Me.panStep4.Location = New System.Drawing.Point(270, 442)
        Me.panStep4.Name = "panStep4"
        Me.panStep4.Size = New System.Drawing.Size(123, 21)
        Me.panStep4.TabIndex = 17
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(542, 9)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(48, 45)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 4
        Me.PictureBox4.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.rdoStep4D)
        Me.Panel3.Controls.Add(Me.rdoStep4C)
        Me.Panel3.Controls.Add(Me.rdoStep4B)
        Me.Panel3.Controls.Add(Me.rdoStep4A)
        Me.Panel3.Controls.Add(Me.btnStep4D)
        Me.Panel3.Controls.Add(Me.Label21)
        Me.Panel3.Location = New System.Drawing.Point(0, 60)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(603, 273)
        Me.Panel3.TabIndex = 3
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(23, 171)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(534, 40)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "기본적으로 이 폴더에는 공유 사용 권한만 설정됩니다. 이 폴더 또는 폴더 내의 개체에 대한 로컬 액세스 권한을 제어하려면," & _
            " [사용자 지정...]을 클릭한 다음 [보안] 탭에서 권한을 수정하여 폴더에 대한 특정 권한을 적용합니다."
        '
        'rdoStep4D
        '
        Me.rdoStep4D.AutoSize = True
        Me.rdoStep4D.Enabled = False
        Me.rdoStep4D.Location = New System.Drawing.Point(53, 114)
        Me.rdoStep4D.Name = "rdoStep4D"
        Me.rdoStep4D.Size = New System.Drawing.Size(162, 16)
        Me.rdoStep4D.TabIndex = 23
        Me.rdoStep4D.Text = "사용 권한 사용자 지정(&C)"
        Me.rdoStep4D.UseVisualStyleBackColor = True
        '
        'rdoStep4C
        '
        Me.rdoStep4C.AutoSize = True
        Me.rdoStep4C.Location = New System.Drawing.Point(53, 90)
        Me.rdoStep4C.Name = "rdoStep4C"
        Me.rdoStep4C.Size = New System.Drawing.Size(386, 16)
        Me.rdoStep4C.TabIndex = 22
        Me.rdoStep4C.Text = "관리자는 모든 권한을 소유하고 다른 사용자는 액세스할 수 없음(&O)"
        Me.rdoStep4C.UseVisualStyleBackColor = True
        '
        'rdoStep4B
        '
        Me.rdoStep4B.AutoSize = True
        Me.rdoStep4B.Location = New System.Drawing.Point(51, 66)
        Me.rdoStep4B.Name = "rdoStep4B"
        Me.rdoStep4B.Size = New System.Drawing.Size(385, 16)
        Me.rdoStep4B.TabIndex = 21
        Me.rdoStep4B.Text = "관리자는 모든 권한을 소유하고 다른 사용자는 읽기 권한만 소유(&R)"
        Me.rdoStep4B.UseVisualStyleBackColor = True
        '
        'rdoStep4A
        '
        Me.rdoStep4A.AutoSize = True
        Me.rdoStep4A.Checked = True
        Me.rdoStep4A.Location = New System.Drawing.Point(51, 42)
        Me.rdoStep4A.Name = "rdoStep4A"
        Me.rdoStep4A.Size = New System.Drawing.Size(213, 16)
        Me.rdoStep4A.TabIndex = 20
        Me.rdoStep4A.TabStop = True
        Me.rdoStep4A.Text = "모든 사용자가 읽기 권한만 소유(&A)"
        Me.rdoStep4A.UseVisualStyleBackColor = True
        '
        'btnStep4D
        '
        Me.btnStep4D.Enabled = False
        Me.btnStep4D.Location = New System.Drawing.Point(83, 136)
        Me.btnStep4D.Name = "btnStep4D"
        Me.btnStep4D.Size = New System.Drawing.Size(116, 23)
        Me.btnStep4D.TabIndex = 19
        Me.btnStep4D.Text = "사용자 지정(&U)..."
        Me.btnStep4D.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(23, 14)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(534, 25)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "공유 폴더에 지정할 사용 권한을 설정하십시오."
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(49, 30)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(489, 25)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "사용 권한을 지정하여 폴더 내용을 볼 수 있는 사람과 액세스 수준을 제어할 수 있습니다."
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label23.Location = New System.Drawing.Point(23, 12)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(124, 12)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "공유 폴더 사용 권한"
        '
        'panStep5
        '
        Me.panStep5.BackColor = System.Drawing.Color.White
        Me.panStep5.Controls.Add(Me.Label24)
        Me.panStep5.Controls.Add(Me.chkStep5)
        Me.panStep5.Controls.Add(Me.txtStep5Msg2)
        Me.panStep5.Controls.Add(Me.Label20)
        Me.panStep5.Controls.Add(Me.txtStep5Msg1)
        Me.panStep5.Controls.Add(Me.Label9)
        Me.panStep5.Controls.Add(Me.Label19)
        Me.panStep5.Controls.Add(Me.PictureBox5)
        Me.panStep5.Location = New System.Drawing.Point(214, 482)
        Me.panStep5.Name = "panStep5"
        Me.panStep5.Size = New System.Drawing.Size(236, 17)
        Me.panStep5.TabIndex = 18
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(208, 263)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(237, 12)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "마법사를 끝내려면 [마침]을 클릭하십시오."
        '
        'chkStep5
        '
        Me.chkStep5.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkStep5.Enabled = False
        Me.chkStep5.Location = New System.Drawing.Point(210, 215)
        Me.chkStep5.Name = "chkStep5"
        Me.chkStep5.Size = New System.Drawing.Size(334, 31)
        Me.chkStep5.TabIndex = 6
        Me.chkStep5.Text = "[마침]을 클릭한 후 다른 폴더를 공유하기 위해 마법사를 다시 실행(&W)"
        Me.chkStep5.UseVisualStyleBackColor = True
        '
        'txtStep5Msg2
        '
        Me.txtStep5Msg2.BackColor = System.Drawing.Color.White
        Me.txtStep5Msg2.Location = New System.Drawing.Point(210, 132)
        Me.txtStep5Msg2.Multiline = True
        Me.txtStep5Msg2.Name = "txtStep5Msg2"
        Me.txtStep5Msg2.ReadOnly = True
        Me.txtStep5Msg2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtStep5Msg2.Size = New System.Drawing.Size(334, 76)
        Me.txtStep5Msg2.TabIndex = 5
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(208, 117)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(51, 12)
        Me.Label20.TabIndex = 4
        Me.Label20.Text = "요약(&S):"
        '
        'txtStep5Msg1
        '
        Me.txtStep5Msg1.BackColor = System.Drawing.Color.White
        Me.txtStep5Msg1.Location = New System.Drawing.Point(210, 65)
        Me.txtStep5Msg1.Multiline = True
        Me.txtStep5Msg1.Name = "txtStep5Msg1"
        Me.txtStep5Msg1.ReadOnly = True
        Me.txtStep5Msg1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtStep5Msg1.Size = New System.Drawing.Size(334, 46)
        Me.txtStep5Msg1.TabIndex = 3
        Me.txtStep5Msg1.Text = "폴더 공유 마법사를 완료 했습니다."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(208, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "상태(&T):"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label19.Location = New System.Drawing.Point(205, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(77, 15)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "공유 완료"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(164, 294)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'frmNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 342)
        Me.Controls.Add(Me.panStep5)
        Me.Controls.Add(Me.panStep4)
        Me.Controls.Add(Me.panStep3)
        Me.Controls.Add(Me.panStep2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.panStep1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "공유 폴더 만들기 마법사"
        Me.panStep1.ResumeLayout(False)
        Me.panStep1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep2.ResumeLayout(False)
        Me.panStep2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.panStep3.ResumeLayout(False)
        Me.panStep3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.panStep4.ResumeLayout(False)
        Me.panStep4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.panStep5.ResumeLayout(False)
        Me.panStep5.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panStep1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents panStep2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents txtStep1Server As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnStep1Dir As System.Windows.Forms.Button
    Friend WithEvents txtStep1Dir As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panStep3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnStep3Value As System.Windows.Forms.Button
    Friend WithEvents txtStep3Name As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtStep3Value1 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtStep3Help As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtStep3netDir As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents panStep4 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents rdoStep4D As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep4C As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep4B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep4A As System.Windows.Forms.RadioButton
    Friend WithEvents btnStep4D As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents panStep5 As System.Windows.Forms.Panel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkStep5 As System.Windows.Forms.CheckBox
    Friend WithEvents txtStep5Msg2 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtStep5Msg1 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
End Class
