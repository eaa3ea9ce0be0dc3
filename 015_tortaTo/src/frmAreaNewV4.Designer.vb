Partial Class frmAreaNewV4
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAreaNewV4))
        Me.panStep1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.panStep2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtStep2Help = New System.Windows.Forms.TextBox()
        Me.txtStep2Name = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.panStep3 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.nupdownStep3 = New System.Windows.Forms.NumericUpDown()
        Me.ipSubNet = New iptb.IPTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ipEnd = New iptb.IPTextBox()
        Me.ipStart = New iptb.IPTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.panStep4 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.btnStep4Del = New System.Windows.Forms.Button()
        Me.lstStep4IP = New System.Windows.Forms.ListBox()
        Me.nupdownStep4 = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.btnStep4Add = New System.Windows.Forms.Button()
        Me.ipStep4End = New iptb.IPTextBox()
        Me.ipStep4Start = New iptb.IPTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.panStep5 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.nupdownStep5C = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.nupdownStep5B = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.nupdownStep5A = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.panStep6 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.rdoStep6B = New System.Windows.Forms.RadioButton()
        Me.rdoStep6A = New System.Windows.Forms.RadioButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.panStep7 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lstStep7 = New System.Windows.Forms.ListBox()
        Me.btnStep7Down = New System.Windows.Forms.Button()
        Me.btnStep7Up = New System.Windows.Forms.Button()
        Me.btnStep7Del = New System.Windows.Forms.Button()
        Me.btnStep7Add = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ipStep7 = New iptb.IPTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.panStep8 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.btnStep8Ok = New System.Windows.Forms.Button()
        Me.txtStep8Server = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txtStep8Domain = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lstStep8 = New System.Windows.Forms.ListBox()
        Me.btnStep8Down = New System.Windows.Forms.Button()
        Me.btnStep8Up = New System.Windows.Forms.Button()
        Me.btnStep8Del = New System.Windows.Forms.Button()
        Me.btnStep8Add = New System.Windows.Forms.Button()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.ipStep8 = New iptb.IPTextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.ShapeContainer7 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.panStep9 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.btnStep9Ok = New System.Windows.Forms.Button()
        Me.txtStep9Server = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.lstStep9 = New System.Windows.Forms.ListBox()
        Me.btnStep9Down = New System.Windows.Forms.Button()
        Me.btnStep9Up = New System.Windows.Forms.Button()
        Me.btnStep9Del = New System.Windows.Forms.Button()
        Me.btnStep9Add = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.ipStep9 = New iptb.IPTextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ShapeContainer8 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.panStep10 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.rdoStep10B = New System.Windows.Forms.RadioButton()
        Me.rdoStep10A = New System.Windows.Forms.RadioButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ShapeContainer9 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.panStep11 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.panStep1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nupdownStep3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.nupdownStep4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.nupdownStep5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownStep5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownStep5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep9.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep10.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep11.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panStep1
        '
        Me.panStep1.BackColor = System.Drawing.Color.White
        Me.panStep1.Controls.Add(Me.Label2)
        Me.panStep1.Controls.Add(Me.Label1)
        Me.panStep1.Controls.Add(Me.PictureBox1)
        Me.panStep1.Location = New System.Drawing.Point(291, 373)
        Me.panStep1.Name = "panStep1"
        Me.panStep1.Size = New System.Drawing.Size(223, 16)
        Me.panStep1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(206, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 69)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "이 마법사는 네트워크상의 컴퓨터에 IP 주소를 분배하기 위한 범위 설정을 도와줍니다." & vbCrLf & vbCrLf & "계속하려면 " & _
            "[다음]을 클릭하십시오."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(205, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "새 범위 마법사 시작"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(164, 320)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(344, 330)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "< 뒤로(&B)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(419, 330)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "다음(&N) >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(514, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'panStep2
        '
        Me.panStep2.BackColor = System.Drawing.Color.White
        Me.panStep2.Controls.Add(Me.Panel1)
        Me.panStep2.Controls.Add(Me.Label3)
        Me.panStep2.Controls.Add(Me.Label4)
        Me.panStep2.Controls.Add(Me.PictureBox2)
        Me.panStep2.Location = New System.Drawing.Point(262, 397)
        Me.panStep2.Name = "panStep2"
        Me.panStep2.Size = New System.Drawing.Size(143, 31)
        Me.panStep2.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.txtStep2Help)
        Me.Panel1.Controls.Add(Me.txtStep2Name)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(603, 260)
        Me.Panel1.TabIndex = 3
        '
        'txtStep2Help
        '
        Me.txtStep2Help.Location = New System.Drawing.Point(147, 82)
        Me.txtStep2Help.Name = "txtStep2Help"
        Me.txtStep2Help.Size = New System.Drawing.Size(347, 21)
        Me.txtStep2Help.TabIndex = 7
        '
        'txtStep2Name
        '
        Me.txtStep2Name.Location = New System.Drawing.Point(147, 56)
        Me.txtStep2Name.Name = "txtStep2Name"
        Me.txtStep2Name.Size = New System.Drawing.Size(347, 21)
        Me.txtStep2Name.TabIndex = 6
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(49, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 25)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "설명(&D):"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(49, 60)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(54, 25)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "이름(&A):"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(49, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(489, 25)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "이 범위의 이름 및 설명을 입력하십시오. 이 정보로 네트워크에서 범위가 어떻게 사용되는지 빨리 " & _
            "확인할 수 있습니다."
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer1.TabIndex = 8
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 600
        Me.LineShape1.Y1 = 254
        Me.LineShape1.Y2 = 254
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(49, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(489, 25)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "식별 가능한 범위 이름을 제공해야 합니다. 원하는 경우에는 설명을 제공할 수 있습니다."
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "범위 이름"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'panStep3
        '
        Me.panStep3.BackColor = System.Drawing.Color.White
        Me.panStep3.Controls.Add(Me.Panel3)
        Me.panStep3.Controls.Add(Me.Label11)
        Me.panStep3.Controls.Add(Me.Label12)
        Me.panStep3.Controls.Add(Me.PictureBox3)
        Me.panStep3.Location = New System.Drawing.Point(232, 434)
        Me.panStep3.Name = "panStep3"
        Me.panStep3.Size = New System.Drawing.Size(101, 23)
        Me.panStep3.TabIndex = 5
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.GroupBox2)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.ShapeContainer2)
        Me.Panel3.Location = New System.Drawing.Point(0, 60)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(603, 260)
        Me.Panel3.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nupdownStep3)
        Me.GroupBox2.Controls.Add(Me.ipSubNet)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(37, 120)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(529, 99)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "DHCP 클라이언트로 전파되는 구성 설정"
        '
        'nupdownStep3
        '
        Me.nupdownStep3.Location = New System.Drawing.Point(147, 41)
        Me.nupdownStep3.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.nupdownStep3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nupdownStep3.Name = "nupdownStep3"
        Me.nupdownStep3.Size = New System.Drawing.Size(73, 21)
        Me.nupdownStep3.TabIndex = 10
        Me.nupdownStep3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownStep3.Value = New Decimal(New Integer() {24, 0, 0, 0})
        '
        'ipSubNet
        '
        Me.ipSubNet.Location = New System.Drawing.Point(183, 69)
        Me.ipSubNet.Name = "ipSubNet"
        Me.ipSubNet.Size = New System.Drawing.Size(128, 18)
        Me.ipSubNet.TabIndex = 9
        Me.ipSubNet.ToolTipText = ""
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(24, 72)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 17)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "서브넷 마스크(&U):"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(24, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 17)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "길이(&L):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ipEnd)
        Me.GroupBox1.Controls.Add(Me.ipStart)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(37, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(529, 99)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DHCP 서버 구성 설정"
        '
        'ipEnd
        '
        Me.ipEnd.Location = New System.Drawing.Point(183, 69)
        Me.ipEnd.Name = "ipEnd"
        Me.ipEnd.Size = New System.Drawing.Size(128, 18)
        Me.ipEnd.TabIndex = 9
        Me.ipEnd.ToolTipText = ""
        '
        'ipStart
        '
        Me.ipStart.Location = New System.Drawing.Point(183, 42)
        Me.ipStart.Name = "ipStart"
        Me.ipStart.Size = New System.Drawing.Size(128, 18)
        Me.ipStart.TabIndex = 8
        Me.ipStart.ToolTipText = ""
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(24, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(135, 17)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "끝 IP 주소(&E):"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(24, 45)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(135, 17)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "시작 IP 주소(&S):"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(12, 17)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(199, 16)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "분배할 주소 범위를 입력하십시오."
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2})
        Me.ShapeContainer2.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer2.TabIndex = 8
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape1"
        Me.LineShape2.X1 = 0
        Me.LineShape2.X2 = 600
        Me.LineShape2.Y1 = 254
        Me.LineShape2.Y2 = 254
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(49, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(489, 25)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "연속적인 IP 주소 집합을 식별하여 범위 주소 범위를 정의합니다."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.Location = New System.Drawing.Point(23, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "IP 주소 범위"
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'panStep4
        '
        Me.panStep4.BackColor = System.Drawing.Color.White
        Me.panStep4.Controls.Add(Me.Panel4)
        Me.panStep4.Controls.Add(Me.Label20)
        Me.panStep4.Controls.Add(Me.Label21)
        Me.panStep4.Controls.Add(Me.PictureBox4)
        Me.panStep4.Location = New System.Drawing.Point(207, 475)
        Me.panStep4.Name = "panStep4"
        Me.panStep4.Size = New System.Drawing.Size(138, 22)
        Me.panStep4.TabIndex = 6
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.btnStep4Del)
        Me.Panel4.Controls.Add(Me.lstStep4IP)
        Me.Panel4.Controls.Add(Me.nupdownStep4)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.btnStep4Add)
        Me.Panel4.Controls.Add(Me.ipStep4End)
        Me.Panel4.Controls.Add(Me.ipStep4Start)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.ShapeContainer3)
        Me.Panel4.Location = New System.Drawing.Point(0, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(603, 260)
        Me.Panel4.TabIndex = 3
        '
        'btnStep4Del
        '
        Me.btnStep4Del.Enabled = False
        Me.btnStep4Del.Location = New System.Drawing.Point(317, 107)
        Me.btnStep4Del.Name = "btnStep4Del"
        Me.btnStep4Del.Size = New System.Drawing.Size(88, 23)
        Me.btnStep4Del.TabIndex = 22
        Me.btnStep4Del.Text = "제거(&V)"
        Me.btnStep4Del.UseVisualStyleBackColor = True
        '
        'lstStep4IP
        '
        Me.lstStep4IP.FormattingEnabled = True
        Me.lstStep4IP.ItemHeight = 12
        Me.lstStep4IP.Location = New System.Drawing.Point(49, 107)
        Me.lstStep4IP.Name = "lstStep4IP"
        Me.lstStep4IP.Size = New System.Drawing.Size(262, 100)
        Me.lstStep4IP.TabIndex = 21
        '
        'nupdownStep4
        '
        Me.nupdownStep4.Location = New System.Drawing.Point(319, 186)
        Me.nupdownStep4.Name = "nupdownStep4"
        Me.nupdownStep4.Size = New System.Drawing.Size(73, 21)
        Me.nupdownStep4.TabIndex = 20
        Me.nupdownStep4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(49, 92)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 12)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "제외된 주소 범위(&C):"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(317, 166)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(138, 17)
        Me.Label16.TabIndex = 17
        Me.Label16.Text = "서브넷 지연(밀리초)(&L):"
        '
        'btnStep4Add
        '
        Me.btnStep4Add.Location = New System.Drawing.Point(317, 67)
        Me.btnStep4Add.Name = "btnStep4Add"
        Me.btnStep4Add.Size = New System.Drawing.Size(88, 23)
        Me.btnStep4Add.TabIndex = 16
        Me.btnStep4Add.Text = "추가(&D)"
        Me.btnStep4Add.UseVisualStyleBackColor = True
        '
        'ipStep4End
        '
        Me.ipStep4End.Location = New System.Drawing.Point(183, 68)
        Me.ipStep4End.Name = "ipStep4End"
        Me.ipStep4End.Size = New System.Drawing.Size(128, 18)
        Me.ipStep4End.TabIndex = 15
        Me.ipStep4End.ToolTipText = ""
        '
        'ipStep4Start
        '
        Me.ipStep4Start.Location = New System.Drawing.Point(49, 67)
        Me.ipStep4Start.Name = "ipStep4Start"
        Me.ipStep4Start.Size = New System.Drawing.Size(128, 18)
        Me.ipStep4Start.TabIndex = 14
        Me.ipStep4Start.ToolTipText = ""
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(182, 47)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 17)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "끝 IP 주소(&E):"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(49, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 17)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "시작 IP 주소(&S):"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(49, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(494, 28)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "제외할 IP 주소 범위를 입력하십시오. 단일 주소를 제외하려면 [시작 IP 주소]에만 주소를 입력하" & _
            "십시오."
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3})
        Me.ShapeContainer3.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer3.TabIndex = 8
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape1"
        Me.LineShape3.X1 = 0
        Me.LineShape3.X2 = 600
        Me.LineShape3.Y1 = 254
        Me.LineShape3.Y2 = 254
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(49, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(489, 25)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "제외 주소란 서버에 의해 분배되지 않는 주소 또는 주소의 범위입니다. 지연은 서버에서 DHCPOF" & _
            "FER 메시지 전송을 지연하는 기간입니다."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.Location = New System.Drawing.Point(23, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(142, 12)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "제외 주소 및 지연 추가"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'panStep5
        '
        Me.panStep5.BackColor = System.Drawing.Color.White
        Me.panStep5.Controls.Add(Me.Panel5)
        Me.panStep5.Controls.Add(Me.Label27)
        Me.panStep5.Controls.Add(Me.Label28)
        Me.panStep5.Controls.Add(Me.PictureBox5)
        Me.panStep5.Location = New System.Drawing.Point(182, 509)
        Me.panStep5.Name = "panStep5"
        Me.panStep5.Size = New System.Drawing.Size(86, 26)
        Me.panStep5.TabIndex = 7
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.nupdownStep5C)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.nupdownStep5B)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.nupdownStep5A)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.ShapeContainer4)
        Me.Panel5.Location = New System.Drawing.Point(0, 60)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(603, 260)
        Me.Panel5.TabIndex = 3
        '
        'nupdownStep5C
        '
        Me.nupdownStep5C.Location = New System.Drawing.Point(193, 153)
        Me.nupdownStep5C.Name = "nupdownStep5C"
        Me.nupdownStep5C.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5C.TabIndex = 24
        Me.nupdownStep5C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(191, 133)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 17)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "분(&M):"
        '
        'nupdownStep5B
        '
        Me.nupdownStep5B.Location = New System.Drawing.Point(121, 153)
        Me.nupdownStep5B.Name = "nupdownStep5B"
        Me.nupdownStep5B.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5B.TabIndex = 22
        Me.nupdownStep5B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(119, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 17)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "시간(&O):"
        '
        'nupdownStep5A
        '
        Me.nupdownStep5A.Location = New System.Drawing.Point(51, 153)
        Me.nupdownStep5A.Name = "nupdownStep5A"
        Me.nupdownStep5A.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5A.TabIndex = 20
        Me.nupdownStep5A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownStep5A.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(49, 133)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 17)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "일(&D):"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(49, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(494, 124)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = resources.GetString("Label26.Text")
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4})
        Me.ShapeContainer4.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer4.TabIndex = 8
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape1"
        Me.LineShape4.X1 = 0
        Me.LineShape4.X2 = 600
        Me.LineShape4.Y1 = 254
        Me.LineShape4.Y2 = 254
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(49, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(489, 25)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "임대 기간으로 이 범위에서 클라이언트가 IP 주소를 사용할 수 있는 기간을 지정합니다."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label28.Location = New System.Drawing.Point(23, 12)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(62, 12)
        Me.Label28.TabIndex = 1
        Me.Label28.Text = "임대 기간"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'panStep6
        '
        Me.panStep6.BackColor = System.Drawing.Color.White
        Me.panStep6.Controls.Add(Me.Panel6)
        Me.panStep6.Controls.Add(Me.Label32)
        Me.panStep6.Controls.Add(Me.Label33)
        Me.panStep6.Controls.Add(Me.PictureBox6)
        Me.panStep6.Location = New System.Drawing.Point(146, 544)
        Me.panStep6.Name = "panStep6"
        Me.panStep6.Size = New System.Drawing.Size(157, 25)
        Me.panStep6.TabIndex = 8
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.Control
        Me.Panel6.Controls.Add(Me.rdoStep6B)
        Me.Panel6.Controls.Add(Me.rdoStep6A)
        Me.Panel6.Controls.Add(Me.Label31)
        Me.Panel6.Controls.Add(Me.ShapeContainer5)
        Me.Panel6.Location = New System.Drawing.Point(0, 60)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(603, 260)
        Me.Panel6.TabIndex = 3
        '
        'rdoStep6B
        '
        Me.rdoStep6B.AutoSize = True
        Me.rdoStep6B.Location = New System.Drawing.Point(51, 154)
        Me.rdoStep6B.Name = "rdoStep6B"
        Me.rdoStep6B.Size = New System.Drawing.Size(214, 16)
        Me.rdoStep6B.TabIndex = 13
        Me.rdoStep6B.Text = "아니오, 나중에 구성하겠습니다(&O)."
        Me.rdoStep6B.UseVisualStyleBackColor = True
        '
        'rdoStep6A
        '
        Me.rdoStep6A.AutoSize = True
        Me.rdoStep6A.Checked = True
        Me.rdoStep6A.Location = New System.Drawing.Point(51, 123)
        Me.rdoStep6A.Name = "rdoStep6A"
        Me.rdoStep6A.Size = New System.Drawing.Size(153, 16)
        Me.rdoStep6A.TabIndex = 12
        Me.rdoStep6A.TabStop = True
        Me.rdoStep6A.Text = "예, 지금 구성합니다(&Y)."
        Me.rdoStep6A.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(49, 9)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(494, 110)
        Me.Label31.TabIndex = 11
        Me.Label31.Text = "클라이언트가 주소를 얻을 때 라우터의 IP 주소(기본 게이트웨이), DNS 서버 및 범위의 WIN" & _
            "S 설정과 같은 DHCP 옵션이 주어집니다." & vbCrLf & vbCrLf & vbCrLf & "여기에서 선택한 설정이 이 범위에 적용되며 이 서버의" & _
            " 서버 옵션 폴더에서 구성된 설정보다 우선합니다." & vbCrLf & vbCrLf & "지금 이 범위에 대해 DHCP 옵션을 구성하시겠습니까?"
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5})
        Me.ShapeContainer5.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer5.TabIndex = 8
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape1"
        Me.LineShape5.X1 = 0
        Me.LineShape5.X2 = 600
        Me.LineShape5.Y1 = 254
        Me.LineShape5.Y2 = 254
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(49, 30)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(489, 25)
        Me.Label32.TabIndex = 2
        Me.Label32.Text = "클라이언트가 범위를 사용할 수 있게 되기 전에 가장 일반적인 DHCP 옵션을 구성해야 합니다."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label33.Location = New System.Drawing.Point(23, 12)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(161, 12)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "DHCP 옵션을 구성합니다."
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 0
        Me.PictureBox6.TabStop = False
        '
        'panStep7
        '
        Me.panStep7.BackColor = System.Drawing.Color.White
        Me.panStep7.Controls.Add(Me.Panel7)
        Me.panStep7.Controls.Add(Me.Label29)
        Me.panStep7.Controls.Add(Me.Label30)
        Me.panStep7.Controls.Add(Me.PictureBox7)
        Me.panStep7.Location = New System.Drawing.Point(128, 577)
        Me.panStep7.Name = "panStep7"
        Me.panStep7.Size = New System.Drawing.Size(101, 21)
        Me.panStep7.TabIndex = 9
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.Control
        Me.Panel7.Controls.Add(Me.lstStep7)
        Me.Panel7.Controls.Add(Me.btnStep7Down)
        Me.Panel7.Controls.Add(Me.btnStep7Up)
        Me.Panel7.Controls.Add(Me.btnStep7Del)
        Me.Panel7.Controls.Add(Me.btnStep7Add)
        Me.Panel7.Controls.Add(Me.Label34)
        Me.Panel7.Controls.Add(Me.ipStep7)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.ShapeContainer6)
        Me.Panel7.Location = New System.Drawing.Point(0, 60)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(603, 260)
        Me.Panel7.TabIndex = 3
        '
        'lstStep7
        '
        Me.lstStep7.FormattingEnabled = True
        Me.lstStep7.ItemHeight = 12
        Me.lstStep7.Location = New System.Drawing.Point(49, 72)
        Me.lstStep7.Name = "lstStep7"
        Me.lstStep7.Size = New System.Drawing.Size(127, 88)
        Me.lstStep7.TabIndex = 20
        '
        'btnStep7Down
        '
        Me.btnStep7Down.Enabled = False
        Me.btnStep7Down.Location = New System.Drawing.Point(194, 112)
        Me.btnStep7Down.Name = "btnStep7Down"
        Me.btnStep7Down.Size = New System.Drawing.Size(83, 23)
        Me.btnStep7Down.TabIndex = 19
        Me.btnStep7Down.Text = "아래로(&O)"
        Me.btnStep7Down.UseVisualStyleBackColor = True
        '
        'btnStep7Up
        '
        Me.btnStep7Up.Enabled = False
        Me.btnStep7Up.Location = New System.Drawing.Point(194, 89)
        Me.btnStep7Up.Name = "btnStep7Up"
        Me.btnStep7Up.Size = New System.Drawing.Size(83, 23)
        Me.btnStep7Up.TabIndex = 18
        Me.btnStep7Up.Text = "위로(&U)"
        Me.btnStep7Up.UseVisualStyleBackColor = True
        '
        'btnStep7Del
        '
        Me.btnStep7Del.Enabled = False
        Me.btnStep7Del.Location = New System.Drawing.Point(194, 66)
        Me.btnStep7Del.Name = "btnStep7Del"
        Me.btnStep7Del.Size = New System.Drawing.Size(83, 23)
        Me.btnStep7Del.TabIndex = 17
        Me.btnStep7Del.Text = "제거(&R)"
        Me.btnStep7Del.UseVisualStyleBackColor = True
        '
        'btnStep7Add
        '
        Me.btnStep7Add.Location = New System.Drawing.Point(194, 43)
        Me.btnStep7Add.Name = "btnStep7Add"
        Me.btnStep7Add.Size = New System.Drawing.Size(83, 23)
        Me.btnStep7Add.TabIndex = 16
        Me.btnStep7Add.Text = "추가(&D)"
        Me.btnStep7Add.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(49, 30)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(494, 17)
        Me.Label34.TabIndex = 15
        Me.Label34.Text = "IP 주소(&P):"
        '
        'ipStep7
        '
        Me.ipStep7.Location = New System.Drawing.Point(49, 48)
        Me.ipStep7.Name = "ipStep7"
        Me.ipStep7.Size = New System.Drawing.Size(128, 18)
        Me.ipStep7.TabIndex = 14
        Me.ipStep7.ToolTipText = ""
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(49, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(494, 17)
        Me.Label25.TabIndex = 11
        Me.Label25.Text = "클라이언트가 사용하는 라우터의 IP 주소를 추가하려면 아래에 주소를 입력하십시오."
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape6})
        Me.ShapeContainer6.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer6.TabIndex = 8
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape1"
        Me.LineShape6.X1 = 0
        Me.LineShape6.X2 = 600
        Me.LineShape6.Y1 = 254
        Me.LineShape6.Y2 = 254
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(49, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(489, 25)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "이 범위에서 배포할 라우터 또는 기본 게이트웨이를 지정할 수 있습니다."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label30.Location = New System.Drawing.Point(23, 12)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(152, 12)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "라우터(기본 게이트웨이)"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'panStep8
        '
        Me.panStep8.BackColor = System.Drawing.Color.White
        Me.panStep8.Controls.Add(Me.Panel8)
        Me.panStep8.Controls.Add(Me.Label37)
        Me.panStep8.Controls.Add(Me.Label38)
        Me.panStep8.Controls.Add(Me.PictureBox8)
        Me.panStep8.Location = New System.Drawing.Point(88, 607)
        Me.panStep8.Name = "panStep8"
        Me.panStep8.Size = New System.Drawing.Size(170, 26)
        Me.panStep8.TabIndex = 10
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.Control
        Me.Panel8.Controls.Add(Me.btnStep8Ok)
        Me.Panel8.Controls.Add(Me.txtStep8Server)
        Me.Panel8.Controls.Add(Me.Label41)
        Me.Panel8.Controls.Add(Me.Label40)
        Me.Panel8.Controls.Add(Me.txtStep8Domain)
        Me.Panel8.Controls.Add(Me.Label39)
        Me.Panel8.Controls.Add(Me.lstStep8)
        Me.Panel8.Controls.Add(Me.btnStep8Down)
        Me.Panel8.Controls.Add(Me.btnStep8Up)
        Me.Panel8.Controls.Add(Me.btnStep8Del)
        Me.Panel8.Controls.Add(Me.btnStep8Add)
        Me.Panel8.Controls.Add(Me.Label35)
        Me.Panel8.Controls.Add(Me.ipStep8)
        Me.Panel8.Controls.Add(Me.Label36)
        Me.Panel8.Controls.Add(Me.ShapeContainer7)
        Me.Panel8.Location = New System.Drawing.Point(0, 60)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(603, 260)
        Me.Panel8.TabIndex = 3
        '
        'btnStep8Ok
        '
        Me.btnStep8Ok.Enabled = False
        Me.btnStep8Ok.Location = New System.Drawing.Point(256, 147)
        Me.btnStep8Ok.Name = "btnStep8Ok"
        Me.btnStep8Ok.Size = New System.Drawing.Size(83, 23)
        Me.btnStep8Ok.TabIndex = 26
        Me.btnStep8Ok.Text = "확인(&E)"
        Me.btnStep8Ok.UseVisualStyleBackColor = True
        '
        'txtStep8Server
        '
        Me.txtStep8Server.Location = New System.Drawing.Point(51, 119)
        Me.txtStep8Server.Name = "txtStep8Server"
        Me.txtStep8Server.Size = New System.Drawing.Size(288, 21)
        Me.txtStep8Server.TabIndex = 25
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(49, 104)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(103, 17)
        Me.Label41.TabIndex = 24
        Me.Label41.Text = "서버 이름(&S):"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(49, 70)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(527, 30)
        Me.Label40.TabIndex = 23
        Me.Label40.Text = "네트워크상의 DNS 서버를 사용하도록 범위 클라이언트를 구성하려면 DNS 서버의 IP 주소를 입" & _
            "력하십시오."
        '
        'txtStep8Domain
        '
        Me.txtStep8Domain.Location = New System.Drawing.Point(158, 34)
        Me.txtStep8Domain.Name = "txtStep8Domain"
        Me.txtStep8Domain.Size = New System.Drawing.Size(380, 21)
        Me.txtStep8Domain.TabIndex = 22
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(49, 38)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(103, 17)
        Me.Label39.TabIndex = 21
        Me.Label39.Text = "부모 도메인(&M):"
        '
        'lstStep8
        '
        Me.lstStep8.FormattingEnabled = True
        Me.lstStep8.ItemHeight = 12
        Me.lstStep8.Location = New System.Drawing.Point(363, 146)
        Me.lstStep8.Name = "lstStep8"
        Me.lstStep8.Size = New System.Drawing.Size(127, 88)
        Me.lstStep8.TabIndex = 20
        '
        'btnStep8Down
        '
        Me.btnStep8Down.Enabled = False
        Me.btnStep8Down.Location = New System.Drawing.Point(508, 207)
        Me.btnStep8Down.Name = "btnStep8Down"
        Me.btnStep8Down.Size = New System.Drawing.Size(83, 23)
        Me.btnStep8Down.TabIndex = 19
        Me.btnStep8Down.Text = "아래로(&O)"
        Me.btnStep8Down.UseVisualStyleBackColor = True
        '
        'btnStep8Up
        '
        Me.btnStep8Up.Enabled = False
        Me.btnStep8Up.Location = New System.Drawing.Point(508, 177)
        Me.btnStep8Up.Name = "btnStep8Up"
        Me.btnStep8Up.Size = New System.Drawing.Size(83, 23)
        Me.btnStep8Up.TabIndex = 18
        Me.btnStep8Up.Text = "위로(&U)"
        Me.btnStep8Up.UseVisualStyleBackColor = True
        '
        'btnStep8Del
        '
        Me.btnStep8Del.Enabled = False
        Me.btnStep8Del.Location = New System.Drawing.Point(508, 147)
        Me.btnStep8Del.Name = "btnStep8Del"
        Me.btnStep8Del.Size = New System.Drawing.Size(83, 23)
        Me.btnStep8Del.TabIndex = 17
        Me.btnStep8Del.Text = "제거(&R)"
        Me.btnStep8Del.UseVisualStyleBackColor = True
        '
        'btnStep8Add
        '
        Me.btnStep8Add.Location = New System.Drawing.Point(508, 117)
        Me.btnStep8Add.Name = "btnStep8Add"
        Me.btnStep8Add.Size = New System.Drawing.Size(83, 23)
        Me.btnStep8Add.TabIndex = 16
        Me.btnStep8Add.Text = "추가(&D)"
        Me.btnStep8Add.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(363, 104)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(103, 17)
        Me.Label35.TabIndex = 15
        Me.Label35.Text = "IP 주소(&P):"
        '
        'ipStep8
        '
        Me.ipStep8.Location = New System.Drawing.Point(363, 122)
        Me.ipStep8.Name = "ipStep8"
        Me.ipStep8.Size = New System.Drawing.Size(128, 18)
        Me.ipStep8.TabIndex = 14
        Me.ipStep8.ToolTipText = ""
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(49, 9)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(527, 17)
        Me.Label36.TabIndex = 11
        Me.Label36.Text = "네트워크상의 클라이언트 컴퓨터가 DNS 이름 확인에 사용할 부모 도메인을 지정할 수 있습니다." & _
            ""
        '
        'ShapeContainer7
        '
        Me.ShapeContainer7.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer7.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer7.Name = "ShapeContainer7"
        Me.ShapeContainer7.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape7})
        Me.ShapeContainer7.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer7.TabIndex = 8
        Me.ShapeContainer7.TabStop = False
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape1"
        Me.LineShape7.X1 = 0
        Me.LineShape7.X2 = 600
        Me.LineShape7.Y1 = 254
        Me.LineShape7.Y2 = 254
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(49, 30)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(489, 25)
        Me.Label37.TabIndex = 2
        Me.Label37.Text = "DNS(Domain Name System)가 네트워크상의 클라이언트에 의해 사용되는 도메인 이름을 매" & _
            "핑 및 변환합니다."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label38.Location = New System.Drawing.Point(23, 12)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(157, 12)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "도메인 이름 및 DNS 서버"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'panStep9
        '
        Me.panStep9.BackColor = System.Drawing.Color.White
        Me.panStep9.Controls.Add(Me.Panel9)
        Me.panStep9.Controls.Add(Me.Label47)
        Me.panStep9.Controls.Add(Me.Label48)
        Me.panStep9.Controls.Add(Me.PictureBox9)
        Me.panStep9.Location = New System.Drawing.Point(0, 0)
        Me.panStep9.Name = "panStep9"
        Me.panStep9.Size = New System.Drawing.Size(565, 304)
        Me.panStep9.TabIndex = 11
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.Control
        Me.Panel9.Controls.Add(Me.Label53)
        Me.Panel9.Controls.Add(Me.btnStep9Ok)
        Me.Panel9.Controls.Add(Me.txtStep9Server)
        Me.Panel9.Controls.Add(Me.Label42)
        Me.Panel9.Controls.Add(Me.Label43)
        Me.Panel9.Controls.Add(Me.lstStep9)
        Me.Panel9.Controls.Add(Me.btnStep9Down)
        Me.Panel9.Controls.Add(Me.btnStep9Up)
        Me.Panel9.Controls.Add(Me.btnStep9Del)
        Me.Panel9.Controls.Add(Me.btnStep9Add)
        Me.Panel9.Controls.Add(Me.Label45)
        Me.Panel9.Controls.Add(Me.ipStep9)
        Me.Panel9.Controls.Add(Me.Label46)
        Me.Panel9.Controls.Add(Me.ShapeContainer8)
        Me.Panel9.Location = New System.Drawing.Point(0, 60)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(603, 261)
        Me.Panel9.TabIndex = 3
        '
        'btnStep9Ok
        '
        Me.btnStep9Ok.Enabled = False
        Me.btnStep9Ok.Location = New System.Drawing.Point(256, 126)
        Me.btnStep9Ok.Name = "btnStep9Ok"
        Me.btnStep9Ok.Size = New System.Drawing.Size(83, 23)
        Me.btnStep9Ok.TabIndex = 26
        Me.btnStep9Ok.Text = "확인(&E)"
        Me.btnStep9Ok.UseVisualStyleBackColor = True
        '
        'txtStep9Server
        '
        Me.txtStep9Server.Location = New System.Drawing.Point(51, 98)
        Me.txtStep9Server.Name = "txtStep9Server"
        Me.txtStep9Server.Size = New System.Drawing.Size(288, 21)
        Me.txtStep9Server.TabIndex = 25
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(49, 83)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(103, 17)
        Me.Label42.TabIndex = 24
        Me.Label42.Text = "서버 이름(&S):"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(49, 49)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(527, 30)
        Me.Label43.TabIndex = 23
        Me.Label43.Text = "네트워크상의 DNS 서버를 사용하도록 범위 클라이언트를 구성하려면 DNS 서버의 IP 주소를 입" & _
            "력하십시오."
        '
        'lstStep9
        '
        Me.lstStep9.FormattingEnabled = True
        Me.lstStep9.ItemHeight = 12
        Me.lstStep9.Location = New System.Drawing.Point(363, 125)
        Me.lstStep9.Name = "lstStep9"
        Me.lstStep9.Size = New System.Drawing.Size(127, 64)
        Me.lstStep9.TabIndex = 20
        '
        'btnStep9Down
        '
        Me.btnStep9Down.Enabled = False
        Me.btnStep9Down.Location = New System.Drawing.Point(508, 168)
        Me.btnStep9Down.Name = "btnStep9Down"
        Me.btnStep9Down.Size = New System.Drawing.Size(83, 23)
        Me.btnStep9Down.TabIndex = 19
        Me.btnStep9Down.Text = "아래로(&O)"
        Me.btnStep9Down.UseVisualStyleBackColor = True
        '
        'btnStep9Up
        '
        Me.btnStep9Up.Enabled = False
        Me.btnStep9Up.Location = New System.Drawing.Point(508, 144)
        Me.btnStep9Up.Name = "btnStep9Up"
        Me.btnStep9Up.Size = New System.Drawing.Size(83, 23)
        Me.btnStep9Up.TabIndex = 18
        Me.btnStep9Up.Text = "위로(&U)"
        Me.btnStep9Up.UseVisualStyleBackColor = True
        '
        'btnStep9Del
        '
        Me.btnStep9Del.Enabled = False
        Me.btnStep9Del.Location = New System.Drawing.Point(508, 120)
        Me.btnStep9Del.Name = "btnStep9Del"
        Me.btnStep9Del.Size = New System.Drawing.Size(83, 23)
        Me.btnStep9Del.TabIndex = 17
        Me.btnStep9Del.Text = "제거(&R)"
        Me.btnStep9Del.UseVisualStyleBackColor = True
        '
        'btnStep9Add
        '
        Me.btnStep9Add.Location = New System.Drawing.Point(508, 96)
        Me.btnStep9Add.Name = "btnStep9Add"
        Me.btnStep9Add.Size = New System.Drawing.Size(83, 23)
        Me.btnStep9Add.TabIndex = 16
        Me.btnStep9Add.Text = "추가(&D)"
        Me.btnStep9Add.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(363, 83)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(103, 17)
        Me.Label45.TabIndex = 15
        Me.Label45.Text = "IP 주소(&P):"
        '
        'ipStep9
        '
        Me.ipStep9.Location = New System.Drawing.Point(363, 101)
        Me.ipStep9.Name = "ipStep9"
        Me.ipStep9.Size = New System.Drawing.Size(128, 18)
        Me.ipStep9.TabIndex = 14
        Me.ipStep9.ToolTipText = ""
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(49, 9)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(527, 30)
        Me.Label46.TabIndex = 11
        Me.Label46.Text = "여기에 서버 IP 주소를 입력하면 Windows 클라이언트가 등록 및 NetBIOS 이름 확인에 브로드" & _
            "캐스트를 사용하기 전에 WINS를 쿼리할 수 있게 됩니다."
        '
        'ShapeContainer8
        '
        Me.ShapeContainer8.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer8.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer8.Name = "ShapeContainer8"
        Me.ShapeContainer8.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape8})
        Me.ShapeContainer8.Size = New System.Drawing.Size(603, 261)
        Me.ShapeContainer8.TabIndex = 8
        Me.ShapeContainer8.TabStop = False
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape1"
        Me.LineShape8.X1 = 0
        Me.LineShape8.X2 = 600
        Me.LineShape8.Y1 = 254
        Me.LineShape8.Y2 = 254
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(49, 30)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(489, 25)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "Windows를 실행하는 컴퓨터는 NetBIOS 컴퓨터 이름을 IP 주소로 변환하기 위해 WINS 서버를 사" & _
            "용할 수 있습니다."
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label48.Location = New System.Drawing.Point(23, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(70, 12)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "WINS 서버"
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'panStep10
        '
        Me.panStep10.BackColor = System.Drawing.Color.White
        Me.panStep10.Controls.Add(Me.Panel10)
        Me.panStep10.Controls.Add(Me.Label49)
        Me.panStep10.Controls.Add(Me.Label50)
        Me.panStep10.Controls.Add(Me.PictureBox10)
        Me.panStep10.Location = New System.Drawing.Point(15, 679)
        Me.panStep10.Name = "panStep10"
        Me.panStep10.Size = New System.Drawing.Size(115, 28)
        Me.panStep10.TabIndex = 12
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.Control
        Me.Panel10.Controls.Add(Me.rdoStep10B)
        Me.Panel10.Controls.Add(Me.rdoStep10A)
        Me.Panel10.Controls.Add(Me.Label44)
        Me.Panel10.Controls.Add(Me.ShapeContainer9)
        Me.Panel10.Location = New System.Drawing.Point(0, 60)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(603, 260)
        Me.Panel10.TabIndex = 3
        '
        'rdoStep10B
        '
        Me.rdoStep10B.AutoSize = True
        Me.rdoStep10B.Location = New System.Drawing.Point(51, 75)
        Me.rdoStep10B.Name = "rdoStep10B"
        Me.rdoStep10B.Size = New System.Drawing.Size(202, 16)
        Me.rdoStep10B.TabIndex = 13
        Me.rdoStep10B.Text = "아니오, 나중에 활성화합니다(&O)."
        Me.rdoStep10B.UseVisualStyleBackColor = True
        '
        'rdoStep10A
        '
        Me.rdoStep10A.AutoSize = True
        Me.rdoStep10A.Checked = True
        Me.rdoStep10A.Location = New System.Drawing.Point(51, 44)
        Me.rdoStep10A.Name = "rdoStep10A"
        Me.rdoStep10A.Size = New System.Drawing.Size(165, 16)
        Me.rdoStep10A.TabIndex = 12
        Me.rdoStep10A.TabStop = True
        Me.rdoStep10A.Text = "예, 지금 활성화합니다(&Y)."
        Me.rdoStep10A.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(49, 9)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(494, 32)
        Me.Label44.TabIndex = 11
        Me.Label44.Text = vbCrLf & "이 범위를 지금 활성화하시겠습니까?"
        '
        'ShapeContainer9
        '
        Me.ShapeContainer9.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer9.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer9.Name = "ShapeContainer9"
        Me.ShapeContainer9.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape9})
        Me.ShapeContainer9.Size = New System.Drawing.Size(603, 260)
        Me.ShapeContainer9.TabIndex = 8
        Me.ShapeContainer9.TabStop = False
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape1"
        Me.LineShape9.X1 = 0
        Me.LineShape9.X2 = 600
        Me.LineShape9.Y1 = 254
        Me.LineShape9.Y2 = 254
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(49, 30)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(489, 25)
        Me.Label49.TabIndex = 2
        Me.Label49.Text = "범위가 활성화되어야만 클라이언트가 주소 임대를 얻을 수 있습니다."
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label50.Location = New System.Drawing.Point(23, 12)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(75, 12)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "범위 활성화"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(548, 7)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(49, 49)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'panStep11
        '
        Me.panStep11.BackColor = System.Drawing.Color.White
        Me.panStep11.Controls.Add(Me.Label51)
        Me.panStep11.Controls.Add(Me.Label52)
        Me.panStep11.Controls.Add(Me.PictureBox11)
        Me.panStep11.Location = New System.Drawing.Point(12, 723)
        Me.panStep11.Name = "panStep11"
        Me.panStep11.Size = New System.Drawing.Size(225, 20)
        Me.panStep11.TabIndex = 13
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(206, 55)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(359, 124)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "새 범위 마법사를 완료했습니다." & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & vbCrLf & _
            "마법사를 끝내려면 [마침]을 클릭하십시오."
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label52.Location = New System.Drawing.Point(205, 17)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(153, 15)
        Me.Label52.TabIndex = 1
        Me.Label52.Text = "새 범위 마법사 완료"
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(164, 320)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(49, 198)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(465, 30)
        Me.Label53.TabIndex = 27
        Me.Label53.Text = "Windows DHCP 클라이언트에 대한 동작을 변경하려면 범위 옵션에서 옵션 046(WINS/NBT 노드 " & _
            "종류)을 수정하십시오."
        '
        'frmAreaNewV4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(597, 362)
        Me.ControlBox = False
        Me.Controls.Add(Me.panStep11)
        Me.Controls.Add(Me.panStep10)
        Me.Controls.Add(Me.panStep9)
        Me.Controls.Add(Me.panStep8)
        Me.Controls.Add(Me.panStep4)
        Me.Controls.Add(Me.panStep5)
        Me.Controls.Add(Me.panStep6)
        Me.Controls.Add(Me.panStep7)
        Me.Controls.Add(Me.panStep3)
        Me.Controls.Add(Me.panStep2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.panStep1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAreaNewV4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "새 범위 마법사"
        Me.panStep1.ResumeLayout(False)
        Me.panStep1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep2.ResumeLayout(False)
        Me.panStep2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep3.ResumeLayout(False)
        Me.panStep3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.nupdownStep3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep4.ResumeLayout(False)
        Me.panStep4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.nupdownStep4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep5.ResumeLayout(False)
        Me.panStep5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        CType(Me.nupdownStep5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownStep5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownStep5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep6.ResumeLayout(False)
        Me.panStep6.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep7.ResumeLayout(False)
        Me.panStep7.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep8.ResumeLayout(False)
        Me.panStep8.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep9.ResumeLayout(False)
        Me.panStep9.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep10.ResumeLayout(False)
        Me.panStep10.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep11.ResumeLayout(False)
        Me.panStep11.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
