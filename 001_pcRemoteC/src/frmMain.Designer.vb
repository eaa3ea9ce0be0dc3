<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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

    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnP1Open = New System.Windows.Forms.Button()
        Me.btnP1SaveAs = New System.Windows.Forms.Button()
        Me.btnP1Save = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkP1Cer = New System.Windows.Forms.CheckBox()
        Me.lblP1Msg = New System.Windows.Forms.Label()
        Me.txtP1User = New System.Windows.Forms.TextBox()
        Me.comP1IP = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.tabP2 = New System.Windows.Forms.TabPage()
        Me.chkP2Mon2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.comP2Color = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblP2Size = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbarP2 = New System.Windows.Forms.TrackBar()
        Me.chkP2Mon = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.tabP3 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.comP3Keyboard = New System.Windows.Forms.ComboBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.btnP3Detail = New System.Windows.Forms.Button()
        Me.chkP3Clip = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.chkP3Print = New System.Windows.Forms.CheckBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.btnP3Set = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.tabP4 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.panP4 = New System.Windows.Forms.Panel()
        Me.txtP4B = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtP4A = New System.Windows.Forms.TextBox()
        Me.chkP4Program = New System.Windows.Forms.CheckBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.tabP5 = New System.Windows.Forms.TabPage()
        Me.chkP5Recnn = New System.Windows.Forms.CheckBox()
        Me.chkP5Bitmap = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.panP5G = New System.Windows.Forms.Panel()
        Me.lblP5G = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.panP5F = New System.Windows.Forms.Panel()
        Me.chkP5F6 = New System.Windows.Forms.CheckBox()
        Me.chkP5F5 = New System.Windows.Forms.CheckBox()
        Me.chkP5F4 = New System.Windows.Forms.CheckBox()
        Me.chkP5F3 = New System.Windows.Forms.CheckBox()
        Me.chkP5F2 = New System.Windows.Forms.CheckBox()
        Me.chkP5F1 = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.panP5E = New System.Windows.Forms.Panel()
        Me.chkP5E6 = New System.Windows.Forms.CheckBox()
        Me.chkP5E5 = New System.Windows.Forms.CheckBox()
        Me.chkP5E4 = New System.Windows.Forms.CheckBox()
        Me.chkP5E3 = New System.Windows.Forms.CheckBox()
        Me.chkP5E2 = New System.Windows.Forms.CheckBox()
        Me.chkP5E1 = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.panP5D = New System.Windows.Forms.Panel()
        Me.chkP5D6 = New System.Windows.Forms.CheckBox()
        Me.chkP5D5 = New System.Windows.Forms.CheckBox()
        Me.chkP5D4 = New System.Windows.Forms.CheckBox()
        Me.chkP5D3 = New System.Windows.Forms.CheckBox()
        Me.chkP5D2 = New System.Windows.Forms.CheckBox()
        Me.chkP5D1 = New System.Windows.Forms.CheckBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.panP5C = New System.Windows.Forms.Panel()
        Me.chkP5C6 = New System.Windows.Forms.CheckBox()
        Me.chkP5C5 = New System.Windows.Forms.CheckBox()
        Me.chkP5C4 = New System.Windows.Forms.CheckBox()
        Me.chkP5C3 = New System.Windows.Forms.CheckBox()
        Me.chkP5C2 = New System.Windows.Forms.CheckBox()
        Me.chkP5C1 = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.panP5B = New System.Windows.Forms.Panel()
        Me.chkP5B6 = New System.Windows.Forms.CheckBox()
        Me.chkP5B5 = New System.Windows.Forms.CheckBox()
        Me.chkP5B4 = New System.Windows.Forms.CheckBox()
        Me.chkP5B3 = New System.Windows.Forms.CheckBox()
        Me.chkP5B2 = New System.Windows.Forms.CheckBox()
        Me.chkP5B1 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.panP5A = New System.Windows.Forms.Panel()
        Me.chkP5A6 = New System.Windows.Forms.CheckBox()
        Me.chkP5A5 = New System.Windows.Forms.CheckBox()
        Me.chkP5A4 = New System.Windows.Forms.CheckBox()
        Me.chkP5A3 = New System.Windows.Forms.CheckBox()
        Me.chkP5A2 = New System.Windows.Forms.CheckBox()
        Me.chkP5A1 = New System.Windows.Forms.CheckBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.comP5List = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.tabP6 = New System.Windows.Forms.TabPage()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.btnP6Set = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.comP6 = New System.Windows.Forms.ComboBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCnnOk = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.tbarP2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.panP4.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP5.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.panP5G.SuspendLayout()
        Me.panP5F.SuspendLayout()
        Me.panP5E.SuspendLayout()
        Me.panP5D.SuspendLayout()
        Me.panP5C.SuspendLayout()
        Me.panP5B.SuspendLayout()
        Me.panP5A.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Controls.Add(Me.tabP4)
        Me.tabMain.Controls.Add(Me.tabP5)
        Me.tabMain.Controls.Add(Me.tabP6)
        Me.tabMain.Location = New System.Drawing.Point(9, 96)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(453, 375)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.GroupBox2)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Location = New System.Drawing.Point(4, 21)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(445, 350)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnP1Open)
        Me.GroupBox2.Controls.Add(Me.btnP1SaveAs)
        Me.GroupBox2.Controls.Add(Me.btnP1Save)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.PictureBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 218)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(432, 105)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "연결 설정"
        '
        'btnP1Open
        '
        Me.btnP1Open.Enabled = False
        Me.btnP1Open.Location = New System.Drawing.Point(335, 69)
        Me.btnP1Open.Name = "btnP1Open"
        Me.btnP1Open.Size = New System.Drawing.Size(82, 23)
        Me.btnP1Open.TabIndex = 6
        Me.btnP1Open.Text = "열기(&E)..."
        Me.btnP1Open.UseVisualStyleBackColor = True
        '
        'btnP1SaveAs
        '
        Me.btnP1SaveAs.Enabled = False
        Me.btnP1SaveAs.Location = New System.Drawing.Point(157, 69)
        Me.btnP1SaveAs.Name = "btnP1SaveAs"
        Me.btnP1SaveAs.Size = New System.Drawing.Size(172, 23)
        Me.btnP1SaveAs.TabIndex = 5
        Me.btnP1SaveAs.Text = "다른 이름으로 저장(&V)..."
        Me.btnP1SaveAs.UseVisualStyleBackColor = True
        '
        'btnP1Save
        '
        Me.btnP1Save.Enabled = False
        Me.btnP1Save.Location = New System.Drawing.Point(69, 69)
        Me.btnP1Save.Name = "btnP1Save"
        Me.btnP1Save.Size = New System.Drawing.Size(82, 23)
        Me.btnP1Save.TabIndex = 4
        Me.btnP1Save.Text = "저장(&S)"
        Me.btnP1Save.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(67, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(353, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "현재 연결 설정을 RDP 파일에 저장하거나 저장된 연결을 엽니다."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(17, 25)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkP1Cer)
        Me.GroupBox1.Controls.Add(Me.lblP1Msg)
        Me.GroupBox1.Controls.Add(Me.txtP1User)
        Me.GroupBox1.Controls.Add(Me.comP1IP)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.PictureBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(433, 205)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "로그온 설정"
        '
        'chkP1Cer
        '
        Me.chkP1Cer.AutoSize = True
        Me.chkP1Cer.Location = New System.Drawing.Point(70, 169)
        Me.chkP1Cer.Name = "chkP1Cer"
        Me.chkP1Cer.Size = New System.Drawing.Size(150, 16)
        Me.chkP1Cer.TabIndex = 7
        Me.chkP1Cer.Text = "자격 증명 저장 허용(&R)"
        Me.chkP1Cer.UseVisualStyleBackColor = True
        '
        'lblP1Msg
        '
        Me.lblP1Msg.Location = New System.Drawing.Point(68, 130)
        Me.lblP1Msg.Name = "lblP1Msg"
        Me.lblP1Msg.Size = New System.Drawing.Size(350, 32)
        Me.lblP1Msg.TabIndex = 6
        Me.lblP1Msg.Text = "컴퓨터 이름 필드가 비어 있습니다. 원격 컴퓨터의 전체 이름을 입력하십시오."
        '
        'txtP1User
        '
        Me.txtP1User.Location = New System.Drawing.Point(173, 86)
        Me.txtP1User.Name = "txtP1User"
        Me.txtP1User.Size = New System.Drawing.Size(245, 21)
        Me.txtP1User.TabIndex = 5
        '
        'comP1IP
        '
        Me.comP1IP.FormattingEnabled = True
        Me.comP1IP.Location = New System.Drawing.Point(173, 52)
        Me.comP1IP.Name = "comP1IP"
        Me.comP1IP.Size = New System.Drawing.Size(245, 20)
        Me.comP1IP.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(68, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "사용자 이름:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(68, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "컴퓨터(&C):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(68, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(201, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "원격 컴퓨터의 이름을 입력하십시오."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.chkP2Mon2)
        Me.tabP2.Controls.Add(Me.GroupBox3)
        Me.tabP2.Controls.Add(Me.GroupBox4)
        Me.tabP2.Location = New System.Drawing.Point(4, 21)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(445, 350)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "디스플레이"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'chkP2Mon2
        '
        Me.chkP2Mon2.AutoSize = True
        Me.chkP2Mon2.Checked = True
        Me.chkP2Mon2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP2Mon2.Location = New System.Drawing.Point(7, 285)
        Me.chkP2Mon2.Name = "chkP2Mon2"
        Me.chkP2Mon2.Size = New System.Drawing.Size(258, 16)
        Me.chkP2Mon2.TabIndex = 8
        Me.chkP2Mon2.Text = "전체 화면을 사용할 때 연결 표시줄 표시(&B)"
        Me.chkP2Mon2.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.PictureBox4)
        Me.GroupBox3.Controls.Add(Me.comP2Color)
        Me.GroupBox3.Location = New System.Drawing.Point(7, 188)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(432, 86)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "색"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(67, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(224, 12)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "원격 세션의 색 농도를 선택하십시오.(&C)"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(17, 25)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 2
        Me.PictureBox4.TabStop = False
        '
        'comP2Color
        '
        Me.comP2Color.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP2Color.FormattingEnabled = True
        Me.comP2Color.Items.AddRange(New Object() {"하이 컬러(16비트)", "트루 컬러(24비트)", "최고 품질(32비트)"})
        Me.comP2Color.Location = New System.Drawing.Point(69, 47)
        Me.comP2Color.Name = "comP2Color"
        Me.comP2Color.Size = New System.Drawing.Size(193, 20)
        Me.comP2Color.TabIndex = 4
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblP2Size)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.tbarP2)
        Me.GroupBox4.Controls.Add(Me.chkP2Mon)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.PictureBox5)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(433, 176)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "디스플레이 구성"
        '
        'lblP2Size
        '
        Me.lblP2Size.Location = New System.Drawing.Point(120, 119)
        Me.lblP2Size.Name = "lblP2Size"
        Me.lblP2Size.Size = New System.Drawing.Size(143, 12)
        Me.lblP2Size.TabIndex = 10
        Me.lblP2Size.Text = "전체 화면"
        Me.lblP2Size.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(269, 76)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "크게"
        '
        'tbarP2
        '
        Me.tbarP2.BackColor = System.Drawing.Color.White
        Me.tbarP2.Location = New System.Drawing.Point(120, 67)
        Me.tbarP2.Maximum = 11
        Me.tbarP2.Name = "tbarP2"
        Me.tbarP2.Size = New System.Drawing.Size(143, 42)
        Me.tbarP2.TabIndex = 8
        Me.tbarP2.Value = 11
        '
        'chkP2Mon
        '
        Me.chkP2Mon.AutoSize = True
        Me.chkP2Mon.Location = New System.Drawing.Point(70, 145)
        Me.chkP2Mon.Name = "chkP2Mon"
        Me.chkP2Mon.Size = New System.Drawing.Size(214, 16)
        Me.chkP2Mon.TabIndex = 7
        Me.chkP2Mon.Text = "모든 모니터를 원격 세션에 사용(&U)"
        Me.chkP2Mon.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(68, 76)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "작게"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(68, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(350, 26)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "원격 데스크톱의 크기를 선택하십시오. 전체 화면을 사용하려면 슬라이더를 맨 오른쪽으로 이동하십시오(&S)."
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 0
        Me.PictureBox5.TabStop = False
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.GroupBox7)
        Me.tabP3.Controls.Add(Me.GroupBox5)
        Me.tabP3.Controls.Add(Me.GroupBox6)
        Me.tabP3.Location = New System.Drawing.Point(4, 21)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(445, 350)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "로컬 리소스"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label10)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.PictureBox8)
        Me.GroupBox7.Controls.Add(Me.comP3Keyboard)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(433, 90)
        Me.GroupBox7.TabIndex = 8
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "키보드"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(68, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(350, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Windows 키 조합 적용(&K):"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(68, 68)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 12)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "예: ALT+TAB"
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 0
        Me.PictureBox8.TabStop = False
        '
        'comP3Keyboard
        '
        Me.comP3Keyboard.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP3Keyboard.FormattingEnabled = True
        Me.comP3Keyboard.Items.AddRange(New Object() {"이 컴퓨터에서", "원격 컴퓨터에서", "전체 화면을 사용할 때만"})
        Me.comP3Keyboard.Location = New System.Drawing.Point(70, 41)
        Me.comP3Keyboard.Name = "comP3Keyboard"
        Me.comP3Keyboard.Size = New System.Drawing.Size(278, 20)
        Me.comP3Keyboard.TabIndex = 4
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnP3Detail)
        Me.GroupBox5.Controls.Add(Me.chkP3Clip)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.PictureBox6)
        Me.GroupBox5.Controls.Add(Me.chkP3Print)
        Me.GroupBox5.Location = New System.Drawing.Point(7, 191)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(432, 134)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "로컬 장치 및 리소스"
        '
        'btnP3Detail
        '
        Me.btnP3Detail.Location = New System.Drawing.Point(69, 89)
        Me.btnP3Detail.Name = "btnP3Detail"
        Me.btnP3Detail.Size = New System.Drawing.Size(113, 32)
        Me.btnP3Detail.TabIndex = 4
        Me.btnP3Detail.Text = "자세히(&M)..."
        Me.btnP3Detail.UseVisualStyleBackColor = True
        '
        'chkP3Clip
        '
        Me.chkP3Clip.AutoSize = True
        Me.chkP3Clip.Checked = True
        Me.chkP3Clip.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP3Clip.Location = New System.Drawing.Point(223, 62)
        Me.chkP3Clip.Name = "chkP3Clip"
        Me.chkP3Clip.Size = New System.Drawing.Size(89, 16)
        Me.chkP3Clip.TabIndex = 8
        Me.chkP3Clip.Text = "클립보드(&L)"
        Me.chkP3Clip.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(67, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(281, 12)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "원격 세션에서 사용할 장치와 리소스를 선택합니다."
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(17, 25)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 2
        Me.PictureBox6.TabStop = False
        '
        'chkP3Print
        '
        Me.chkP3Print.AutoSize = True
        Me.chkP3Print.Checked = True
        Me.chkP3Print.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP3Print.Location = New System.Drawing.Point(69, 62)
        Me.chkP3Print.Name = "chkP3Print"
        Me.chkP3Print.Size = New System.Drawing.Size(78, 16)
        Me.chkP3Print.TabIndex = 7
        Me.chkP3Print.Text = "프린터(&T)"
        Me.chkP3Print.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.btnP3Set)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.PictureBox7)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(433, 83)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "원격 오디오"
        '
        'btnP3Set
        '
        Me.btnP3Set.Location = New System.Drawing.Point(70, 41)
        Me.btnP3Set.Name = "btnP3Set"
        Me.btnP3Set.Size = New System.Drawing.Size(113, 32)
        Me.btnP3Set.TabIndex = 4
        Me.btnP3Set.Text = "설정(&S)..."
        Me.btnP3Set.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(68, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(350, 15)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "원격 오디오 설정을 구성합니다."
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        '
        'tabP4
        '
        Me.tabP4.Controls.Add(Me.GroupBox8)
        Me.tabP4.Location = New System.Drawing.Point(4, 21)
        Me.tabP4.Name = "tabP4"
        Me.tabP4.Size = New System.Drawing.Size(445, 350)
        Me.tabP4.TabIndex = 3
        Me.tabP4.Text = "프로그램"
        Me.tabP4.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.panP4)
        Me.GroupBox8.Controls.Add(Me.chkP4Program)
        Me.GroupBox8.Controls.Add(Me.PictureBox9)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(433, 157)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "프로그램 시작"
        '
        'panP4
        '
        Me.panP4.Controls.Add(Me.txtP4B)
        Me.panP4.Controls.Add(Me.Label11)
        Me.panP4.Controls.Add(Me.Label16)
        Me.panP4.Controls.Add(Me.txtP4A)
        Me.panP4.Enabled = False
        Me.panP4.Location = New System.Drawing.Point(56, 45)
        Me.panP4.Name = "panP4"
        Me.panP4.Size = New System.Drawing.Size(362, 100)
        Me.panP4.TabIndex = 10
        '
        'txtP4B
        '
        Me.txtP4B.Location = New System.Drawing.Point(14, 73)
        Me.txtP4B.Name = "txtP4B"
        Me.txtP4B.Size = New System.Drawing.Size(332, 21)
        Me.txtP4B.TabIndex = 6
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(171, 12)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "프로그램 경로 및 파일 이름(&P)"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(127, 12)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "다음 폴더에서 시작(&T)"
        '
        'txtP4A
        '
        Me.txtP4A.Location = New System.Drawing.Point(14, 23)
        Me.txtP4A.Name = "txtP4A"
        Me.txtP4A.Size = New System.Drawing.Size(332, 21)
        Me.txtP4A.TabIndex = 5
        '
        'chkP4Program
        '
        Me.chkP4Program.AutoSize = True
        Me.chkP4Program.Location = New System.Drawing.Point(70, 23)
        Me.chkP4Program.Name = "chkP4Program"
        Me.chkP4Program.Size = New System.Drawing.Size(194, 16)
        Me.chkP4Program.TabIndex = 8
        Me.chkP4Program.Text = "연결 시 다음 프로그램 시작(&S):"
        Me.chkP4Program.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 0
        Me.PictureBox9.TabStop = False
        '
        'tabP5
        '
        Me.tabP5.Controls.Add(Me.chkP5Recnn)
        Me.tabP5.Controls.Add(Me.chkP5Bitmap)
        Me.tabP5.Controls.Add(Me.GroupBox9)
        Me.tabP5.Location = New System.Drawing.Point(4, 21)
        Me.tabP5.Name = "tabP5"
        Me.tabP5.Size = New System.Drawing.Size(445, 350)
        Me.tabP5.TabIndex = 4
        Me.tabP5.Text = "작업 환경"
        Me.tabP5.UseVisualStyleBackColor = True
        '
        'chkP5Recnn
        '
        Me.chkP5Recnn.AutoSize = True
        Me.chkP5Recnn.Checked = True
        Me.chkP5Recnn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5Recnn.Location = New System.Drawing.Point(6, 318)
        Me.chkP5Recnn.Name = "chkP5Recnn"
        Me.chkP5Recnn.Size = New System.Drawing.Size(186, 16)
        Me.chkP5Recnn.TabIndex = 12
        Me.chkP5Recnn.Text = "연결이 끊어지면 다시 연결(&E)"
        Me.chkP5Recnn.UseVisualStyleBackColor = True
        '
        'chkP5Bitmap
        '
        Me.chkP5Bitmap.AutoSize = True
        Me.chkP5Bitmap.Checked = True
        Me.chkP5Bitmap.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5Bitmap.Location = New System.Drawing.Point(6, 296)
        Me.chkP5Bitmap.Name = "chkP5Bitmap"
        Me.chkP5Bitmap.Size = New System.Drawing.Size(158, 16)
        Me.chkP5Bitmap.TabIndex = 11
        Me.chkP5Bitmap.Text = "지속적인 비트맵 캐싱(&A)"
        Me.chkP5Bitmap.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.panP5G)
        Me.GroupBox9.Controls.Add(Me.panP5F)
        Me.GroupBox9.Controls.Add(Me.panP5E)
        Me.GroupBox9.Controls.Add(Me.panP5D)
        Me.GroupBox9.Controls.Add(Me.panP5C)
        Me.GroupBox9.Controls.Add(Me.panP5B)
        Me.GroupBox9.Controls.Add(Me.panP5A)
        Me.GroupBox9.Controls.Add(Me.comP5List)
        Me.GroupBox9.Controls.Add(Me.Label17)
        Me.GroupBox9.Controls.Add(Me.PictureBox10)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(433, 258)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "성능"
        '
        'panP5G
        '
        Me.panP5G.Controls.Add(Me.lblP5G)
        Me.panP5G.Controls.Add(Me.Label22)
        Me.panP5G.Location = New System.Drawing.Point(6, 212)
        Me.panP5G.Name = "panP5G"
        Me.panP5G.Size = New System.Drawing.Size(34, 35)
        Me.panP5G.TabIndex = 20
        Me.panP5G.Visible = False
        '
        'lblP5G
        '
        Me.lblP5G.Location = New System.Drawing.Point(27, 31)
        Me.lblP5G.Name = "lblP5G"
        Me.lblP5G.Size = New System.Drawing.Size(189, 140)
        Me.lblP5G.TabIndex = 16
        Me.lblP5G.Text = "바탕 화면 배경" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "글꼴 다듬기" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "" & _
            "바탕 화면 구성" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "마우스로 끄는 동안 창 내용 표시" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "메뉴 및 창 " & _
            "애니메이션" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "시각적 스타일"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 7)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(193, 12)
        Me.Label22.TabIndex = 2
        Me.Label22.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'panP5F
        '
        Me.panP5F.Controls.Add(Me.chkP5F6)
        Me.panP5F.Controls.Add(Me.chkP5F5)
        Me.panP5F.Controls.Add(Me.chkP5F4)
        Me.panP5F.Controls.Add(Me.chkP5F3)
        Me.panP5F.Controls.Add(Me.chkP5F2)
        Me.panP5F.Controls.Add(Me.chkP5F1)
        Me.panP5F.Controls.Add(Me.Label21)
        Me.panP5F.Location = New System.Drawing.Point(6, 186)
        Me.panP5F.Name = "panP5F"
        Me.panP5F.Size = New System.Drawing.Size(32, 19)
        Me.panP5F.TabIndex = 17
        Me.panP5F.Visible = False
        '
        'chkP5F6
        '
        Me.chkP5F6.AutoSize = True
        Me.chkP5F6.Checked = True
        Me.chkP5F6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5F6.Location = New System.Drawing.Point(14, 141)
        Me.chkP5F6.Name = "chkP5F6"
        Me.chkP5F6.Size = New System.Drawing.Size(118, 16)
        Me.chkP5F6.TabIndex = 15
        Me.chkP5F6.Text = "시각적 스타일(&V)"
        Me.chkP5F6.UseVisualStyleBackColor = True
        '
        'chkP5F5
        '
        Me.chkP5F5.AutoSize = True
        Me.chkP5F5.Checked = True
        Me.chkP5F5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5F5.Location = New System.Drawing.Point(14, 119)
        Me.chkP5F5.Name = "chkP5F5"
        Me.chkP5F5.Size = New System.Drawing.Size(165, 16)
        Me.chkP5F5.TabIndex = 14
        Me.chkP5F5.Text = "메뉴 및 창 애니메이션(&M)"
        Me.chkP5F5.UseVisualStyleBackColor = True
        '
        'chkP5F4
        '
        Me.chkP5F4.AutoSize = True
        Me.chkP5F4.Checked = True
        Me.chkP5F4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5F4.Location = New System.Drawing.Point(14, 97)
        Me.chkP5F4.Name = "chkP5F4"
        Me.chkP5F4.Size = New System.Drawing.Size(218, 16)
        Me.chkP5F4.TabIndex = 13
        Me.chkP5F4.Text = "마우스로 끄는 동안 창 내용 표시(&S)"
        Me.chkP5F4.UseVisualStyleBackColor = True
        '
        'chkP5F3
        '
        Me.chkP5F3.AutoSize = True
        Me.chkP5F3.Checked = True
        Me.chkP5F3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5F3.Location = New System.Drawing.Point(14, 75)
        Me.chkP5F3.Name = "chkP5F3"
        Me.chkP5F3.Size = New System.Drawing.Size(122, 16)
        Me.chkP5F3.TabIndex = 12
        Me.chkP5F3.Text = "바탕 화면 구성(&D)"
        Me.chkP5F3.UseVisualStyleBackColor = True
        '
        'chkP5F2
        '
        Me.chkP5F2.AutoSize = True
        Me.chkP5F2.Checked = True
        Me.chkP5F2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5F2.Location = New System.Drawing.Point(14, 53)
        Me.chkP5F2.Name = "chkP5F2"
        Me.chkP5F2.Size = New System.Drawing.Size(105, 16)
        Me.chkP5F2.TabIndex = 11
        Me.chkP5F2.Text = "글꼴 다듬기(&F)"
        Me.chkP5F2.UseVisualStyleBackColor = True
        '
        'chkP5F1
        '
        Me.chkP5F1.AutoSize = True
        Me.chkP5F1.Checked = True
        Me.chkP5F1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5F1.Location = New System.Drawing.Point(14, 31)
        Me.chkP5F1.Name = "chkP5F1"
        Me.chkP5F1.Size = New System.Drawing.Size(122, 16)
        Me.chkP5F1.TabIndex = 10
        Me.chkP5F1.Text = "바탕 화면 배경(&B)"
        Me.chkP5F1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 7)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(193, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'panP5E
        '
        Me.panP5E.Controls.Add(Me.chkP5E6)
        Me.panP5E.Controls.Add(Me.chkP5E5)
        Me.panP5E.Controls.Add(Me.chkP5E4)
        Me.panP5E.Controls.Add(Me.chkP5E3)
        Me.panP5E.Controls.Add(Me.chkP5E2)
        Me.panP5E.Controls.Add(Me.chkP5E1)
        Me.panP5E.Controls.Add(Me.Label20)
        Me.panP5E.Location = New System.Drawing.Point(6, 156)
        Me.panP5E.Name = "panP5E"
        Me.panP5E.Size = New System.Drawing.Size(30, 19)
        Me.panP5E.TabIndex = 16
        Me.panP5E.Visible = False
        '
        'chkP5E6
        '
        Me.chkP5E6.AutoSize = True
        Me.chkP5E6.Checked = True
        Me.chkP5E6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5E6.Location = New System.Drawing.Point(14, 141)
        Me.chkP5E6.Name = "chkP5E6"
        Me.chkP5E6.Size = New System.Drawing.Size(118, 16)
        Me.chkP5E6.TabIndex = 15
        Me.chkP5E6.Text = "시각적 스타일(&V)"
        Me.chkP5E6.UseVisualStyleBackColor = True
        '
        'chkP5E5
        '
        Me.chkP5E5.AutoSize = True
        Me.chkP5E5.Checked = True
        Me.chkP5E5.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5E5.Location = New System.Drawing.Point(14, 119)
        Me.chkP5E5.Name = "chkP5E5"
        Me.chkP5E5.Size = New System.Drawing.Size(165, 16)
        Me.chkP5E5.TabIndex = 14
        Me.chkP5E5.Text = "메뉴 및 창 애니메이션(&M)"
        Me.chkP5E5.UseVisualStyleBackColor = True
        '
        'chkP5E4
        '
        Me.chkP5E4.AutoSize = True
        Me.chkP5E4.Checked = True
        Me.chkP5E4.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5E4.Location = New System.Drawing.Point(14, 97)
        Me.chkP5E4.Name = "chkP5E4"
        Me.chkP5E4.Size = New System.Drawing.Size(218, 16)
        Me.chkP5E4.TabIndex = 13
        Me.chkP5E4.Text = "마우스로 끄는 동안 창 내용 표시(&S)"
        Me.chkP5E4.UseVisualStyleBackColor = True
        '
        'chkP5E3
        '
        Me.chkP5E3.AutoSize = True
        Me.chkP5E3.Checked = True
        Me.chkP5E3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5E3.Location = New System.Drawing.Point(14, 75)
        Me.chkP5E3.Name = "chkP5E3"
        Me.chkP5E3.Size = New System.Drawing.Size(122, 16)
        Me.chkP5E3.TabIndex = 12
        Me.chkP5E3.Text = "바탕 화면 구성(&D)"
        Me.chkP5E3.UseVisualStyleBackColor = True
        '
        'chkP5E2
        '
        Me.chkP5E2.AutoSize = True
        Me.chkP5E2.Checked = True
        Me.chkP5E2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5E2.Location = New System.Drawing.Point(14, 53)
        Me.chkP5E2.Name = "chkP5E2"
        Me.chkP5E2.Size = New System.Drawing.Size(105, 16)
        Me.chkP5E2.TabIndex = 11
        Me.chkP5E2.Text = "글꼴 다듬기(&F)"
        Me.chkP5E2.UseVisualStyleBackColor = True
        '
        'chkP5E1
        '
        Me.chkP5E1.AutoSize = True
        Me.chkP5E1.Checked = True
        Me.chkP5E1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5E1.Location = New System.Drawing.Point(14, 31)
        Me.chkP5E1.Name = "chkP5E1"
        Me.chkP5E1.Size = New System.Drawing.Size(122, 16)
        Me.chkP5E1.TabIndex = 10
        Me.chkP5E1.Text = "바탕 화면 배경(&B)"
        Me.chkP5E1.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 7)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(193, 12)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'panP5D
        '
        Me.panP5D.Controls.Add(Me.chkP5D6)
        Me.panP5D.Controls.Add(Me.chkP5D5)
        Me.panP5D.Controls.Add(Me.chkP5D4)
        Me.panP5D.Controls.Add(Me.chkP5D3)
        Me.panP5D.Controls.Add(Me.chkP5D2)
        Me.panP5D.Controls.Add(Me.chkP5D1)
        Me.panP5D.Controls.Add(Me.Label19)
        Me.panP5D.Location = New System.Drawing.Point(6, 128)
        Me.panP5D.Name = "panP5D"
        Me.panP5D.Size = New System.Drawing.Size(28, 19)
        Me.panP5D.TabIndex = 15
        Me.panP5D.Visible = False
        '
        'chkP5D6
        '
        Me.chkP5D6.AutoSize = True
        Me.chkP5D6.Checked = True
        Me.chkP5D6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5D6.Location = New System.Drawing.Point(14, 141)
        Me.chkP5D6.Name = "chkP5D6"
        Me.chkP5D6.Size = New System.Drawing.Size(118, 16)
        Me.chkP5D6.TabIndex = 15
        Me.chkP5D6.Text = "시각적 스타일(&V)"
        Me.chkP5D6.UseVisualStyleBackColor = True
        '
        'chkP5D5
        '
        Me.chkP5D5.AutoSize = True
        Me.chkP5D5.Location = New System.Drawing.Point(14, 119)
        Me.chkP5D5.Name = "chkP5D5"
        Me.chkP5D5.Size = New System.Drawing.Size(165, 16)
        Me.chkP5D5.TabIndex = 14
        Me.chkP5D5.Text = "메뉴 및 창 애니메이션(&M)"
        Me.chkP5D5.UseVisualStyleBackColor = True
        '
        'chkP5D4
        '
        Me.chkP5D4.AutoSize = True
        Me.chkP5D4.Location = New System.Drawing.Point(14, 97)
        Me.chkP5D4.Name = "chkP5D4"
        Me.chkP5D4.Size = New System.Drawing.Size(218, 16)
        Me.chkP5D4.TabIndex = 13
        Me.chkP5D4.Text = "마우스로 끄는 동안 창 내용 표시(&S)"
        Me.chkP5D4.UseVisualStyleBackColor = True
        '
        'chkP5D3
        '
        Me.chkP5D3.AutoSize = True
        Me.chkP5D3.Checked = True
        Me.chkP5D3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5D3.Location = New System.Drawing.Point(14, 75)
        Me.chkP5D3.Name = "chkP5D3"
        Me.chkP5D3.Size = New System.Drawing.Size(122, 16)
        Me.chkP5D3.TabIndex = 12
        Me.chkP5D3.Text = "바탕 화면 구성(&D)"
        Me.chkP5D3.UseVisualStyleBackColor = True
        '
        'chkP5D2
        '
        Me.chkP5D2.AutoSize = True
        Me.chkP5D2.Location = New System.Drawing.Point(14, 53)
        Me.chkP5D2.Name = "chkP5D2"
        Me.chkP5D2.Size = New System.Drawing.Size(105, 16)
        Me.chkP5D2.TabIndex = 11
        Me.chkP5D2.Text = "글꼴 다듬기(&F)"
        Me.chkP5D2.UseVisualStyleBackColor = True
        '
        'chkP5D1
        '
        Me.chkP5D1.AutoSize = True
        Me.chkP5D1.Location = New System.Drawing.Point(14, 31)
        Me.chkP5D1.Name = "chkP5D1"
        Me.chkP5D1.Size = New System.Drawing.Size(122, 16)
        Me.chkP5D1.TabIndex = 10
        Me.chkP5D1.Text = "바탕 화면 배경(&B)"
        Me.chkP5D1.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(12, 7)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(193, 12)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'panP5C
        '
        Me.panP5C.Controls.Add(Me.chkP5C6)
        Me.panP5C.Controls.Add(Me.chkP5C5)
        Me.panP5C.Controls.Add(Me.chkP5C4)
        Me.panP5C.Controls.Add(Me.chkP5C3)
        Me.panP5C.Controls.Add(Me.chkP5C2)
        Me.panP5C.Controls.Add(Me.chkP5C1)
        Me.panP5C.Controls.Add(Me.Label18)
        Me.panP5C.Location = New System.Drawing.Point(6, 100)
        Me.panP5C.Name = "panP5C"
        Me.panP5C.Size = New System.Drawing.Size(27, 19)
        Me.panP5C.TabIndex = 14
        Me.panP5C.Visible = False
        '
        'chkP5C6
        '
        Me.chkP5C6.AutoSize = True
        Me.chkP5C6.Checked = True
        Me.chkP5C6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5C6.Location = New System.Drawing.Point(14, 141)
        Me.chkP5C6.Name = "chkP5C6"
        Me.chkP5C6.Size = New System.Drawing.Size(118, 16)
        Me.chkP5C6.TabIndex = 15
        Me.chkP5C6.Text = "시각적 스타일(&V)"
        Me.chkP5C6.UseVisualStyleBackColor = True
        '
        'chkP5C5
        '
        Me.chkP5C5.AutoSize = True
        Me.chkP5C5.Location = New System.Drawing.Point(14, 119)
        Me.chkP5C5.Name = "chkP5C5"
        Me.chkP5C5.Size = New System.Drawing.Size(165, 16)
        Me.chkP5C5.TabIndex = 14
        Me.chkP5C5.Text = "메뉴 및 창 애니메이션(&M)"
        Me.chkP5C5.UseVisualStyleBackColor = True
        '
        'chkP5C4
        '
        Me.chkP5C4.AutoSize = True
        Me.chkP5C4.Location = New System.Drawing.Point(14, 97)
        Me.chkP5C4.Name = "chkP5C4"
        Me.chkP5C4.Size = New System.Drawing.Size(218, 16)
        Me.chkP5C4.TabIndex = 13
        Me.chkP5C4.Text = "마우스로 끄는 동안 창 내용 표시(&S)"
        Me.chkP5C4.UseVisualStyleBackColor = True
        '
        'chkP5C3
        '
        Me.chkP5C3.AutoSize = True
        Me.chkP5C3.Checked = True
        Me.chkP5C3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5C3.Location = New System.Drawing.Point(14, 75)
        Me.chkP5C3.Name = "chkP5C3"
        Me.chkP5C3.Size = New System.Drawing.Size(122, 16)
        Me.chkP5C3.TabIndex = 12
        Me.chkP5C3.Text = "바탕 화면 구성(&D)"
        Me.chkP5C3.UseVisualStyleBackColor = True
        '
        'chkP5C2
        '
        Me.chkP5C2.AutoSize = True
        Me.chkP5C2.Location = New System.Drawing.Point(14, 53)
        Me.chkP5C2.Name = "chkP5C2"
        Me.chkP5C2.Size = New System.Drawing.Size(105, 16)
        Me.chkP5C2.TabIndex = 11
        Me.chkP5C2.Text = "글꼴 다듬기(&F)"
        Me.chkP5C2.UseVisualStyleBackColor = True
        '
        'chkP5C1
        '
        Me.chkP5C1.AutoSize = True
        Me.chkP5C1.Location = New System.Drawing.Point(14, 31)
        Me.chkP5C1.Name = "chkP5C1"
        Me.chkP5C1.Size = New System.Drawing.Size(122, 16)
        Me.chkP5C1.TabIndex = 10
        Me.chkP5C1.Text = "바탕 화면 배경(&B)"
        Me.chkP5C1.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(12, 7)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(193, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'panP5B
        '
        Me.panP5B.Controls.Add(Me.chkP5B6)
        Me.panP5B.Controls.Add(Me.chkP5B5)
        Me.panP5B.Controls.Add(Me.chkP5B4)
        Me.panP5B.Controls.Add(Me.chkP5B3)
        Me.panP5B.Controls.Add(Me.chkP5B2)
        Me.panP5B.Controls.Add(Me.chkP5B1)
        Me.panP5B.Controls.Add(Me.Label14)
        Me.panP5B.Location = New System.Drawing.Point(6, 67)
        Me.panP5B.Name = "panP5B"
        Me.panP5B.Size = New System.Drawing.Size(27, 27)
        Me.panP5B.TabIndex = 13
        Me.panP5B.Visible = False
        '
        'chkP5B6
        '
        Me.chkP5B6.AutoSize = True
        Me.chkP5B6.Checked = True
        Me.chkP5B6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP5B6.Location = New System.Drawing.Point(14, 141)
        Me.chkP5B6.Name = "chkP5B6"
        Me.chkP5B6.Size = New System.Drawing.Size(118, 16)
        Me.chkP5B6.TabIndex = 15
        Me.chkP5B6.Text = "시각적 스타일(&V)"
        Me.chkP5B6.UseVisualStyleBackColor = True
        '
        'chkP5B5
        '
        Me.chkP5B5.AutoSize = True
        Me.chkP5B5.Location = New System.Drawing.Point(14, 119)
        Me.chkP5B5.Name = "chkP5B5"
        Me.chkP5B5.Size = New System.Drawing.Size(165, 16)
        Me.chkP5B5.TabIndex = 14
        Me.chkP5B5.Text = "메뉴 및 창 애니메이션(&M)"
        Me.chkP5B5.UseVisualStyleBackColor = True
        '
        'chkP5B4
        '
        Me.chkP5B4.AutoSize = True
        Me.chkP5B4.Location = New System.Drawing.Point(14, 97)
        Me.chkP5B4.Name = "chkP5B4"
        Me.chkP5B4.Size = New System.Drawing.Size(218, 16)
        Me.chkP5B4.TabIndex = 13
        Me.chkP5B4.Text = "마우스로 끄는 동안 창 내용 표시(&S)"
        Me.chkP5B4.UseVisualStyleBackColor = True
        '
        'chkP5B3
        '
        Me.chkP5B3.AutoSize = True
        Me.chkP5B3.Location = New System.Drawing.Point(14, 75)
        Me.chkP5B3.Name = "chkP5B3"
        Me.chkP5B3.Size = New System.Drawing.Size(122, 16)
        Me.chkP5B3.TabIndex = 12
        Me.chkP5B3.Text = "바탕 화면 구성(&D)"
        Me.chkP5B3.UseVisualStyleBackColor = True
        '
        'chkP5B2
        '
        Me.chkP5B2.AutoSize = True
        Me.chkP5B2.Location = New System.Drawing.Point(14, 53)
        Me.chkP5B2.Name = "chkP5B2"
        Me.chkP5B2.Size = New System.Drawing.Size(105, 16)
        Me.chkP5B2.TabIndex = 11
        Me.chkP5B2.Text = "글꼴 다듬기(&F)"
        Me.chkP5B2.UseVisualStyleBackColor = True
        '
        'chkP5B1
        '
        Me.chkP5B1.AutoSize = True
        Me.chkP5B1.Location = New System.Drawing.Point(14, 31)
        Me.chkP5B1.Name = "chkP5B1"
        Me.chkP5B1.Size = New System.Drawing.Size(122, 16)
        Me.chkP5B1.TabIndex = 10
        Me.chkP5B1.Text = "바탕 화면 배경(&B)"
        Me.chkP5B1.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(12, 7)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(193, 12)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'panP5A
        '
        Me.panP5A.Controls.Add(Me.chkP5A6)
        Me.panP5A.Controls.Add(Me.chkP5A5)
        Me.panP5A.Controls.Add(Me.chkP5A4)
        Me.panP5A.Controls.Add(Me.chkP5A3)
        Me.panP5A.Controls.Add(Me.chkP5A2)
        Me.panP5A.Controls.Add(Me.chkP5A1)
        Me.panP5A.Controls.Add(Me.Label15)
        Me.panP5A.Location = New System.Drawing.Point(58, 79)
        Me.panP5A.Name = "panP5A"
        Me.panP5A.Size = New System.Drawing.Size(240, 162)
        Me.panP5A.TabIndex = 12
        Me.panP5A.Visible = False
        '
        'chkP5A6
        '
        Me.chkP5A6.AutoSize = True
        Me.chkP5A6.Location = New System.Drawing.Point(14, 141)
        Me.chkP5A6.Name = "chkP5A6"
        Me.chkP5A6.Size = New System.Drawing.Size(118, 16)
        Me.chkP5A6.TabIndex = 15
        Me.chkP5A6.Text = "시각적 스타일(&V)"
        Me.chkP5A6.UseVisualStyleBackColor = True
        '
        'chkP5A5
        '
        Me.chkP5A5.AutoSize = True
        Me.chkP5A5.Location = New System.Drawing.Point(14, 119)
        Me.chkP5A5.Name = "chkP5A5"
        Me.chkP5A5.Size = New System.Drawing.Size(165, 16)
        Me.chkP5A5.TabIndex = 14
        Me.chkP5A5.Text = "메뉴 및 창 애니메이션(&M)"
        Me.chkP5A5.UseVisualStyleBackColor = True
        '
        'chkP5A4
        '
        Me.chkP5A4.AutoSize = True
        Me.chkP5A4.Location = New System.Drawing.Point(14, 97)
        Me.chkP5A4.Name = "chkP5A4"
        Me.chkP5A4.Size = New System.Drawing.Size(218, 16)
        Me.chkP5A4.TabIndex = 13
        Me.chkP5A4.Text = "마우스로 끄는 동안 창 내용 표시(&S)"
        Me.chkP5A4.UseVisualStyleBackColor = True
        '
        'chkP5A3
        '
        Me.chkP5A3.AutoSize = True
        Me.chkP5A3.Location = New System.Drawing.Point(14, 75)
        Me.chkP5A3.Name = "chkP5A3"
        Me.chkP5A3.Size = New System.Drawing.Size(122, 16)
        Me.chkP5A3.TabIndex = 12
        Me.chkP5A3.Text = "바탕 화면 구성(&D)"
        Me.chkP5A3.UseVisualStyleBackColor = True
        '
        'chkP5A2
        '
        Me.chkP5A2.AutoSize = True
        Me.chkP5A2.Location = New System.Drawing.Point(14, 53)
        Me.chkP5A2.Name = "chkP5A2"
        Me.chkP5A2.Size = New System.Drawing.Size(105, 16)
        Me.chkP5A2.TabIndex = 11
        Me.chkP5A2.Text = "글꼴 다듬기(&F)"
        Me.chkP5A2.UseVisualStyleBackColor = True
        '
        'chkP5A1
        '
        Me.chkP5A1.AutoSize = True
        Me.chkP5A1.Location = New System.Drawing.Point(14, 31)
        Me.chkP5A1.Name = "chkP5A1"
        Me.chkP5A1.Size = New System.Drawing.Size(122, 16)
        Me.chkP5A1.TabIndex = 10
        Me.chkP5A1.Text = "바탕 화면 배경(&B)"
        Me.chkP5A1.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 7)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(193, 12)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "원격 데스트톱 연결에 사용할 항목:"
        '
        'comP5List
        '
        Me.comP5List.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP5List.FormattingEnabled = True
        Me.comP5List.Items.AddRange(New Object() {"모뎀(56Kbps)", "저속 광대역(256Kbps - 2Mbps)", "위성 통신(2Mbps - 16Mbps, 지연 자주 발생)", "고속 광대역(2Mbps - 10Mbps)", "WAN(10Mbps 이상, 지연 시간이 김)", "LAN(10Mbps 이상)", "연결 품질을 자동으로 검색"})
        Me.comP5List.Location = New System.Drawing.Point(70, 47)
        Me.comP5List.Name = "comP5List"
        Me.comP5List.Size = New System.Drawing.Size(315, 20)
        Me.comP5List.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(68, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(303, 12)
        Me.Label17.TabIndex = 10
        Me.Label17.Text = "성능을 최적화할 수 있는 연결 속도를 선택하십시오.(&P)"
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox10.TabIndex = 0
        Me.PictureBox10.TabStop = False
        '
        'tabP6
        '
        Me.tabP6.Controls.Add(Me.GroupBox10)
        Me.tabP6.Controls.Add(Me.GroupBox11)
        Me.tabP6.Location = New System.Drawing.Point(4, 21)
        Me.tabP6.Name = "tabP6"
        Me.tabP6.Size = New System.Drawing.Size(445, 350)
        Me.tabP6.TabIndex = 5
        Me.tabP6.Text = "고급"
        Me.tabP6.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.btnP6Set)
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.PictureBox11)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 125)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(433, 95)
        Me.GroupBox10.TabIndex = 10
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "어디에서나 연결"
        '
        'btnP6Set
        '
        Me.btnP6Set.Location = New System.Drawing.Point(70, 61)
        Me.btnP6Set.Name = "btnP6Set"
        Me.btnP6Set.Size = New System.Drawing.Size(113, 24)
        Me.btnP6Set.TabIndex = 4
        Me.btnP6Set.Text = "설정(&S)..."
        Me.btnP6Set.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(68, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(350, 32)
        Me.Label23.TabIndex = 1
        Me.Label23.Text = "원격으로 작업하고 있을 때 원격 데스크톱 게이트웨이를 통해 연결하기 위한 설정을 구성합니다."
        '
        'PictureBox11
        '
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox11.TabIndex = 0
        Me.PictureBox11.TabStop = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label26)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.PictureBox12)
        Me.GroupBox11.Controls.Add(Me.comP6)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(433, 113)
        Me.GroupBox11.TabIndex = 9
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "서버 인증"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(68, 59)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(350, 15)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "서버 인증에 실패하는 경우(&A):"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(68, 23)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(350, 32)
        Me.Label25.TabIndex = 1
        Me.Label25.Text = "서버 인증은 원하는 원격 컴퓨터에 연결하고 있는지 확인합니다. 연결에 필요한 검증" & _
            " 수준은 시스템 보안 정책에 따라 결정됩니다."
        '
        'PictureBox12
        '
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(18, 23)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox12.TabIndex = 0
        Me.PictureBox12.TabStop = False
        '
        'comP6
        '
        Me.comP6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP6.FormattingEnabled = True
        Me.comP6.Items.AddRange(New Object() {"연결하고 메시지를 표시 안 함", "메시지 표시", "연결 안 함"})
        Me.comP6.Location = New System.Drawing.Point(70, 79)
        Me.comP6.Name = "comP6"
        Me.comP6.Size = New System.Drawing.Size(278, 20)
        Me.comP6.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(474, 72)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'btnCnnOk
        '
        Me.btnCnnOk.Location = New System.Drawing.Point(282, 481)
        Me.btnCnnOk.Name = "btnCnnOk"
        Me.btnCnnOk.Size = New System.Drawing.Size(85, 32)
        Me.btnCnnOk.TabIndex = 2
        Me.btnCnnOk.Text = "연결(&N)"
        Me.btnCnnOk.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Enabled = False
        Me.btnHelp.Location = New System.Drawing.Point(373, 481)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(85, 32)
        Me.btnHelp.TabIndex = 3
        Me.btnHelp.Text = "도움말(&H)"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 526)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCnnOk)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "원격 데스크톱"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.tbarP2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.panP4.ResumeLayout(False)
        Me.panP4.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP5.ResumeLayout(False)
        Me.tabP5.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.panP5G.ResumeLayout(False)
        Me.panP5G.PerformLayout()
        Me.panP5F.ResumeLayout(False)
        Me.panP5F.PerformLayout()
        Me.panP5E.ResumeLayout(False)
        Me.panP5E.PerformLayout()
        Me.panP5D.ResumeLayout(False)
        Me.panP5D.PerformLayout()
        Me.panP5C.ResumeLayout(False)
        Me.panP5C.PerformLayout()
        Me.panP5B.ResumeLayout(False)
        Me.panP5B.PerformLayout()
        Me.panP5A.ResumeLayout(False)
        Me.panP5A.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP6.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP1Open As System.Windows.Forms.Button
    Friend WithEvents btnP1SaveAs As System.Windows.Forms.Button
    Friend WithEvents btnP1Save As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkP1Cer As System.Windows.Forms.CheckBox
    Friend WithEvents lblP1Msg As System.Windows.Forms.Label
    Friend WithEvents txtP1User As System.Windows.Forms.TextBox
    Friend WithEvents comP1IP As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents chkP2Mon2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents comP2Color As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblP2Size As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tbarP2 As System.Windows.Forms.TrackBar
    Friend WithEvents chkP2Mon As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents comP3Keyboard As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP3Detail As System.Windows.Forms.Button
    Friend WithEvents chkP3Clip As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents chkP3Print As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP3Set As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents tabP4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents panP4 As System.Windows.Forms.Panel
    Friend WithEvents txtP4B As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtP4A As System.Windows.Forms.TextBox
    Friend WithEvents chkP4Program As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents tabP5 As System.Windows.Forms.TabPage
    Friend WithEvents chkP5Recnn As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5Bitmap As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents panP5C As System.Windows.Forms.Panel
    Friend WithEvents chkP5C6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5C5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5C4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5C3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5C2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP5C1 As System.Windows.Forms.CheckBox
    Friend WithEvents comP5List As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents tabP6 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCnnOk As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
End Class
