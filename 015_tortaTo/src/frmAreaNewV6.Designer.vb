<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaNewV6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAreaNewV6))
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.panStep6 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.panStep4 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.txtStep4IP2 = New System.Windows.Forms.TextBox()
        Me.txtStep4IP1 = New System.Windows.Forms.TextBox()
        Me.lblStep4IP2 = New System.Windows.Forms.Label()
        Me.lblStep4IP1 = New System.Windows.Forms.Label()
        Me.btnStep4Del = New System.Windows.Forms.Button()
        Me.lstStep4IP = New System.Windows.Forms.ListBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.btnStep4Add = New System.Windows.Forms.Button()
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.nupdownStep5F = New System.Windows.Forms.NumericUpDown()
        Me.nupdownStep5D = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.nupdownStep5E = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.nupdownStep5C = New System.Windows.Forms.NumericUpDown()
        Me.nupdownStep5A = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.nupdownStep5B = New System.Windows.Forms.NumericUpDown()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.panStep3 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtStep3IP = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.nupdownStep3 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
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
        Me.panStep1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.lblStep6IP = New System.Windows.Forms.Label()
        Me.lblStep6x = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rdoStep6A = New System.Windows.Forms.RadioButton()
        Me.rdoStep6B = New System.Windows.Forms.RadioButton()
        Me.lblStep6Limit = New System.Windows.Forms.Label()
        Me.panStep6.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nupdownStep5F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownStep5D, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownStep5E, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nupdownStep5C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownStep5A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownStep5B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.nupdownStep3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(511, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(416, 330)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 5
        Me.btnNext.Text = "다음(&N) >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(341, 330)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "< 뒤로(&B)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'panStep6
        '
        Me.panStep6.BackColor = System.Drawing.Color.White
        Me.panStep6.Controls.Add(Me.lblStep6Limit)
        Me.panStep6.Controls.Add(Me.GroupBox4)
        Me.panStep6.Controls.Add(Me.lblStep6x)
        Me.panStep6.Controls.Add(Me.lblStep6IP)
        Me.panStep6.Controls.Add(Me.Label25)
        Me.panStep6.Controls.Add(Me.Label51)
        Me.panStep6.Controls.Add(Me.Label52)
        Me.panStep6.Controls.Add(Me.PictureBox11)
        Me.panStep6.Location = New System.Drawing.Point(0, 0)
        Me.panStep6.Name = "panStep6"
        Me.panStep6.Size = New System.Drawing.Size(596, 324)
        Me.panStep6.TabIndex = 24
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(206, 55)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(359, 35)
        Me.Label51.TabIndex = 2
        Me.Label51.Text = "새 범위 마법사를 완료했습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "요약한 범위는 다음과 같습니다."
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
        'panStep4
        '
        Me.panStep4.BackColor = System.Drawing.Color.White
        Me.panStep4.Controls.Add(Me.Panel4)
        Me.panStep4.Controls.Add(Me.Label20)
        Me.panStep4.Controls.Add(Me.Label21)
        Me.panStep4.Controls.Add(Me.PictureBox4)
        Me.panStep4.Location = New System.Drawing.Point(221, 455)
        Me.panStep4.Name = "panStep4"
        Me.panStep4.Size = New System.Drawing.Size(128, 30)
        Me.panStep4.TabIndex = 17
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.txtStep4IP2)
        Me.Panel4.Controls.Add(Me.txtStep4IP1)
        Me.Panel4.Controls.Add(Me.lblStep4IP2)
        Me.Panel4.Controls.Add(Me.lblStep4IP1)
        Me.Panel4.Controls.Add(Me.btnStep4Del)
        Me.Panel4.Controls.Add(Me.lstStep4IP)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.btnStep4Add)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label18)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.ShapeContainer3)
        Me.Panel4.Location = New System.Drawing.Point(0, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(603, 260)
        Me.Panel4.TabIndex = 3
        '
        'txtStep4IP2
        '
        Me.txtStep4IP2.Location = New System.Drawing.Point(304, 83)
        Me.txtStep4IP2.Name = "txtStep4IP2"
        Me.txtStep4IP2.Size = New System.Drawing.Size(143, 21)
        Me.txtStep4IP2.TabIndex = 26
        '
        'txtStep4IP1
        '
        Me.txtStep4IP1.Location = New System.Drawing.Point(304, 50)
        Me.txtStep4IP1.Name = "txtStep4IP1"
        Me.txtStep4IP1.Size = New System.Drawing.Size(143, 21)
        Me.txtStep4IP1.TabIndex = 25
        '
        'lblStep4IP2
        '
        Me.lblStep4IP2.Location = New System.Drawing.Point(188, 86)
        Me.lblStep4IP2.Name = "lblStep4IP2"
        Me.lblStep4IP2.Size = New System.Drawing.Size(113, 17)
        Me.lblStep4IP2.TabIndex = 24
        Me.lblStep4IP2.Text = "2001:0:5ef5:79fb:"
        '
        'lblStep4IP1
        '
        Me.lblStep4IP1.Location = New System.Drawing.Point(188, 53)
        Me.lblStep4IP1.Name = "lblStep4IP1"
        Me.lblStep4IP1.Size = New System.Drawing.Size(113, 17)
        Me.lblStep4IP1.TabIndex = 23
        Me.lblStep4IP1.Text = "2001:0:5ef5:79fb:"
        '
        'btnStep4Del
        '
        Me.btnStep4Del.Enabled = False
        Me.btnStep4Del.Location = New System.Drawing.Point(464, 134)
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
        Me.lstStep4IP.Location = New System.Drawing.Point(49, 133)
        Me.lstStep4IP.Name = "lstStep4IP"
        Me.lstStep4IP.Size = New System.Drawing.Size(398, 100)
        Me.lstStep4IP.TabIndex = 21
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(49, 118)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 12)
        Me.Label15.TabIndex = 18
        Me.Label15.Text = "제외된 주소 범위(&C):"
        '
        'btnStep4Add
        '
        Me.btnStep4Add.Location = New System.Drawing.Point(463, 83)
        Me.btnStep4Add.Name = "btnStep4Add"
        Me.btnStep4Add.Size = New System.Drawing.Size(88, 23)
        Me.btnStep4Add.TabIndex = 16
        Me.btnStep4Add.Text = "추가(&D)"
        Me.btnStep4Add.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(47, 86)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(135, 17)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "끝 IPv6 주소(&E):"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(47, 53)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(135, 17)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "시작 IPv6 주소(&S):"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(49, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(494, 28)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "지정한 범위에서 제외할 IPv6 주소 범위를 입력하십시오. 단일 주소를 제외하려면 [시작 IPv6" & _
            " 주소]에만 식별자를 입력하십시오."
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
        Me.Label20.Text = "제외 주소란 서버에 의해 분배되지 않는 주소 또는 주소의 범위입니다. "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label21.Location = New System.Drawing.Point(23, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 12)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "제외 주소 추가"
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
        Me.panStep5.Location = New System.Drawing.Point(187, 491)
        Me.panStep5.Name = "panStep5"
        Me.panStep5.Size = New System.Drawing.Size(102, 33)
        Me.panStep5.TabIndex = 18
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.Control
        Me.Panel5.Controls.Add(Me.GroupBox1)
        Me.Panel5.Controls.Add(Me.Label26)
        Me.Panel5.Controls.Add(Me.ShapeContainer4)
        Me.Panel5.Location = New System.Drawing.Point(0, 60)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(603, 260)
        Me.Panel5.TabIndex = 3
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(51, 66)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(264, 177)
        Me.GroupBox1.TabIndex = 25
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "비임시 주소(IANA)"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.nupdownStep5F)
        Me.GroupBox3.Controls.Add(Me.nupdownStep5D)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.nupdownStep5E)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 96)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(243, 69)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "유효 수명"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(14, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 17)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "일(&D):"
        '
        'nupdownStep5F
        '
        Me.nupdownStep5F.Location = New System.Drawing.Point(158, 37)
        Me.nupdownStep5F.Name = "nupdownStep5F"
        Me.nupdownStep5F.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5F.TabIndex = 24
        Me.nupdownStep5F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nupdownStep5D
        '
        Me.nupdownStep5D.Location = New System.Drawing.Point(16, 37)
        Me.nupdownStep5D.Name = "nupdownStep5D"
        Me.nupdownStep5D.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5D.TabIndex = 20
        Me.nupdownStep5D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownStep5D.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(156, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 17)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "분(&M):"
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(84, 17)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(60, 17)
        Me.Label53.TabIndex = 21
        Me.Label53.Text = "시간(&O):"
        '
        'nupdownStep5E
        '
        Me.nupdownStep5E.Location = New System.Drawing.Point(86, 37)
        Me.nupdownStep5E.Name = "nupdownStep5E"
        Me.nupdownStep5E.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5E.TabIndex = 22
        Me.nupdownStep5E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.nupdownStep5C)
        Me.GroupBox2.Controls.Add(Me.nupdownStep5A)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.nupdownStep5B)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(243, 69)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "기본 설정 수명"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(14, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 17)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "일(&D):"
        '
        'nupdownStep5C
        '
        Me.nupdownStep5C.Location = New System.Drawing.Point(158, 37)
        Me.nupdownStep5C.Name = "nupdownStep5C"
        Me.nupdownStep5C.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5C.TabIndex = 24
        Me.nupdownStep5C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nupdownStep5A
        '
        Me.nupdownStep5A.Location = New System.Drawing.Point(16, 37)
        Me.nupdownStep5A.Name = "nupdownStep5A"
        Me.nupdownStep5A.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5A.TabIndex = 20
        Me.nupdownStep5A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownStep5A.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(156, 17)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 17)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "분(&M):"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(84, 17)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 17)
        Me.Label22.TabIndex = 21
        Me.Label22.Text = "시간(&O):"
        '
        'nupdownStep5B
        '
        Me.nupdownStep5B.Location = New System.Drawing.Point(86, 37)
        Me.nupdownStep5B.Name = "nupdownStep5B"
        Me.nupdownStep5B.Size = New System.Drawing.Size(46, 21)
        Me.nupdownStep5B.TabIndex = 22
        Me.nupdownStep5B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(49, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(521, 26)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "일반적으로 임대 기간은 컴퓨터가 동일한 실제 네트워크에 연결된 평균 시간과 같아야 합니다. "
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
        Me.Label27.Text = "임대 기간으로 이 범위에서 클라이언트가 IPv6 주소를 사용할 수 있는 기간을 지정합니다."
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
        'panStep3
        '
        Me.panStep3.BackColor = System.Drawing.Color.White
        Me.panStep3.Controls.Add(Me.Panel3)
        Me.panStep3.Controls.Add(Me.Label11)
        Me.panStep3.Controls.Add(Me.Label12)
        Me.panStep3.Controls.Add(Me.PictureBox3)
        Me.panStep3.Location = New System.Drawing.Point(249, 422)
        Me.panStep3.Name = "panStep3"
        Me.panStep3.Size = New System.Drawing.Size(111, 26)
        Me.panStep3.TabIndex = 16
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.Control
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.txtStep3IP)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.nupdownStep3)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.ShapeContainer2)
        Me.Panel3.Location = New System.Drawing.Point(0, 60)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(603, 260)
        Me.Panel3.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(431, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 17)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "/64"
        '
        'txtStep3IP
        '
        Me.txtStep3IP.Location = New System.Drawing.Point(185, 77)
        Me.txtStep3IP.Name = "txtStep3IP"
        Me.txtStep3IP.Size = New System.Drawing.Size(240, 21)
        Me.txtStep3IP.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(62, 77)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(117, 17)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "접두사"
        '
        'nupdownStep3
        '
        Me.nupdownStep3.Location = New System.Drawing.Point(185, 115)
        Me.nupdownStep3.Name = "nupdownStep3"
        Me.nupdownStep3.Size = New System.Drawing.Size(53, 21)
        Me.nupdownStep3.TabIndex = 10
        Me.nupdownStep3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(62, 119)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(103, 17)
        Me.Label14.TabIndex = 6
        Me.Label14.Text = "기본 설정"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(58, 18)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(484, 17)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "범위에서 분배할 주소의 IPv6 접두사 및 범위의 기본 설정 값을 입력하십시오."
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
        Me.Label11.Size = New System.Drawing.Size(493, 25)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "범위를 만들 접두사를 제공해야 합니다. 범위에 대한 기본 설정 값을 제공할 수도 있습니다."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label12.Location = New System.Drawing.Point(23, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "범위 접두사"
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
        'panStep2
        '
        Me.panStep2.BackColor = System.Drawing.Color.White
        Me.panStep2.Controls.Add(Me.Panel1)
        Me.panStep2.Controls.Add(Me.Label3)
        Me.panStep2.Controls.Add(Me.Label4)
        Me.panStep2.Controls.Add(Me.PictureBox2)
        Me.panStep2.Location = New System.Drawing.Point(261, 392)
        Me.panStep2.Name = "panStep2"
        Me.panStep2.Size = New System.Drawing.Size(88, 24)
        Me.panStep2.TabIndex = 15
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
        Me.Label5.Text = "이 범위의 이름 및 설명을 입력하십시오. 이 정보로 네트워크에서 범위가 어떻게 사용되는지 빨리 확인할 수 있습니다."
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
        'panStep1
        '
        Me.panStep1.BackColor = System.Drawing.Color.White
        Me.panStep1.Controls.Add(Me.Label2)
        Me.panStep1.Controls.Add(Me.Label1)
        Me.panStep1.Controls.Add(Me.PictureBox1)
        Me.panStep1.Location = New System.Drawing.Point(277, 369)
        Me.panStep1.Name = "panStep1"
        Me.panStep1.Size = New System.Drawing.Size(214, 17)
        Me.panStep1.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(206, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 69)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "이 마법사는 네트워크상의 컴퓨터에 IPv6 주소를 분배하기 위한 범위 설정을 도와줍니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "계속하려면 [다음]" & _
            "을 클릭하십시오."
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
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(206, 280)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(359, 21)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "마법사를 끝내려면 [마침]을 클릭하십시오."
        '
        'lblStep6IP
        '
        Me.lblStep6IP.Location = New System.Drawing.Point(206, 90)
        Me.lblStep6IP.Name = "lblStep6IP"
        Me.lblStep6IP.Size = New System.Drawing.Size(359, 20)
        Me.lblStep6IP.TabIndex = 4
        Me.lblStep6IP.Text = "접두사:"
        '
        'lblStep6x
        '
        Me.lblStep6x.Location = New System.Drawing.Point(206, 114)
        Me.lblStep6x.Name = "lblStep6x"
        Me.lblStep6x.Size = New System.Drawing.Size(158, 52)
        Me.lblStep6x.TabIndex = 5
        Me.lblStep6x.Text = "비임시 주소 임대" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      유효 수명:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      기본 설정 수명:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoStep6B)
        Me.GroupBox4.Controls.Add(Me.rdoStep6A)
        Me.GroupBox4.Location = New System.Drawing.Point(208, 191)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(182, 67)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "범위 지금 활성화:"
        '
        'rdoStep6A
        '
        Me.rdoStep6A.AutoSize = True
        Me.rdoStep6A.Checked = True
        Me.rdoStep6A.Location = New System.Drawing.Point(13, 21)
        Me.rdoStep6A.Name = "rdoStep6A"
        Me.rdoStep6A.Size = New System.Drawing.Size(53, 16)
        Me.rdoStep6A.TabIndex = 0
        Me.rdoStep6A.TabStop = True
        Me.rdoStep6A.Text = "예(&Y)"
        Me.rdoStep6A.UseVisualStyleBackColor = True
        '
        'rdoStep6B
        '
        Me.rdoStep6B.AutoSize = True
        Me.rdoStep6B.Location = New System.Drawing.Point(13, 43)
        Me.rdoStep6B.Name = "rdoStep6B"
        Me.rdoStep6B.Size = New System.Drawing.Size(78, 16)
        Me.rdoStep6B.TabIndex = 1
        Me.rdoStep6B.Text = "아니오(&O)"
        Me.rdoStep6B.UseVisualStyleBackColor = True
        '
        'lblStep6Limit
        '
        Me.lblStep6Limit.Location = New System.Drawing.Point(379, 128)
        Me.lblStep6Limit.Name = "lblStep6Limit"
        Me.lblStep6Limit.Size = New System.Drawing.Size(123, 31)
        Me.lblStep6Limit.TabIndex = 7
        Me.lblStep6Limit.Text = "00일 00시간 00븐" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "00일 00시간 00분"
        '
        'frmAreaNewV6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(595, 360)
        Me.ControlBox = False
        Me.Controls.Add(Me.panStep6)
        Me.Controls.Add(Me.panStep4)
        Me.Controls.Add(Me.panStep5)
        Me.Controls.Add(Me.panStep3)
        Me.Controls.Add(Me.panStep2)
        Me.Controls.Add(Me.panStep1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAreaNewV6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "새 범위 마법사"
        Me.panStep6.ResumeLayout(False)
        Me.panStep6.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep4.ResumeLayout(False)
        Me.panStep4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep5.ResumeLayout(False)
        Me.panStep5.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.nupdownStep5F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownStep5D, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownStep5E, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.nupdownStep5C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownStep5A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownStep5B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep3.ResumeLayout(False)
        Me.panStep3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.nupdownStep3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep2.ResumeLayout(False)
        Me.panStep2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep1.ResumeLayout(False)
        Me.panStep1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep4 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lstStep4IP As System.Windows.Forms.ListBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnStep4Add As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep5 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents nupdownStep5C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents nupdownStep5B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents nupdownStep5A As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer4 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep6 As System.Windows.Forms.Panel
    Friend WithEvents panStep3 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents nupdownStep3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtStep2Help As System.Windows.Forms.TextBox
    Friend WithEvents txtStep2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents panStep1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtStep3IP As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStep4IP2 As System.Windows.Forms.TextBox
    Friend WithEvents txtStep4IP1 As System.Windows.Forms.TextBox
    Friend WithEvents lblStep4IP2 As System.Windows.Forms.Label
    Friend WithEvents lblStep4IP1 As System.Windows.Forms.Label
    Friend WithEvents btnStep4Del As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents nupdownStep5F As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupdownStep5D As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents nupdownStep5E As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoStep6B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep6A As System.Windows.Forms.RadioButton
    Friend WithEvents lblStep6x As System.Windows.Forms.Label
    Friend WithEvents lblStep6IP As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblStep6Limit As System.Windows.Forms.Label
End Class
