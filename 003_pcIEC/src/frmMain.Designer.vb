Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("인터넷", 0)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("로컬 인트라넷", 1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("신뢰할 수 있는 사이트", 2)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("제한된 사이트", 3)
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tP1 = New System.Windows.Forms.TabPage
        Me.T1Value54 = New System.Windows.Forms.Button
        Me.btnT1Value53 = New System.Windows.Forms.Button
        Me.btnT1Value52 = New System.Windows.Forms.Button
        Me.btnT1Value51 = New System.Windows.Forms.Button
        Me.btnT1Value42 = New System.Windows.Forms.Button
        Me.btnT1Value41 = New System.Windows.Forms.Button
        Me.btnT1Value3 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnT1Value13 = New System.Windows.Forms.Button
        Me.btnT1Value12 = New System.Windows.Forms.Button
        Me.btnT1Value11 = New System.Windows.Forms.Button
        Me.chkT1Value4 = New System.Windows.Forms.CheckBox
        Me.rdoT1Value22 = New System.Windows.Forms.RadioButton
        Me.rdoT1Value21 = New System.Windows.Forms.RadioButton
        Me.txtT1Value1 = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tP2 = New System.Windows.Forms.TabPage
        Me.btnTab1Reset = New System.Windows.Forms.Button
        Me.btnStep1Site = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnStep1Basic = New System.Windows.Forms.Button
        Me.btnStep1User = New System.Windows.Forms.Button
        Me.panStep1D = New System.Windows.Forms.Panel
        Me.lblStep1DSet2 = New System.Windows.Forms.Label
        Me.lblStep1DSet1 = New System.Windows.Forms.Label
        Me.lblStep1DTitle = New System.Windows.Forms.Label
        Me.tBarStep1D = New System.Windows.Forms.TrackBar
        Me.panStep1C = New System.Windows.Forms.Panel
        Me.lblStep1CSet2 = New System.Windows.Forms.Label
        Me.lblStep1CSet1 = New System.Windows.Forms.Label
        Me.lblStep1CTitle = New System.Windows.Forms.Label
        Me.tBarStep1C = New System.Windows.Forms.TrackBar
        Me.panStep1B = New System.Windows.Forms.Panel
        Me.lblStep1BSet2 = New System.Windows.Forms.Label
        Me.lblStep1BSet1 = New System.Windows.Forms.Label
        Me.lblStep1BTitle = New System.Windows.Forms.Label
        Me.tBarStep1B = New System.Windows.Forms.TrackBar
        Me.panStep1A = New System.Windows.Forms.Panel
        Me.lblStep1ASet2 = New System.Windows.Forms.Label
        Me.lblStep1ASet1 = New System.Windows.Forms.Label
        Me.lblStep1ATitle = New System.Windows.Forms.Label
        Me.tBarStep1A = New System.Windows.Forms.TrackBar
        Me.chkStep1 = New System.Windows.Forms.CheckBox
        Me.lblStep1Contents = New System.Windows.Forms.Label
        Me.lblStep1Title = New System.Windows.Forms.Label
        Me.picStep1Icon = New System.Windows.Forms.PictureBox
        Me.lvStep1 = New System.Windows.Forms.ListView
        Me.imgListM = New System.Windows.Forms.ImageList(Me.components)
        Me.Label9 = New System.Windows.Forms.Label
        Me.tP3 = New System.Windows.Forms.TabPage
        Me.btnStep4Set = New System.Windows.Forms.Button
        Me.btnStep4SiteDel = New System.Windows.Forms.Button
        Me.btnStep4Basic = New System.Windows.Forms.Button
        Me.btnStep4High = New System.Windows.Forms.Button
        Me.btnStep4Get = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnStep4Site = New System.Windows.Forms.Button
        Me.lblStep4B = New System.Windows.Forms.Label
        Me.lblStep4A = New System.Windows.Forms.Label
        Me.tbarStep4 = New System.Windows.Forms.TrackBar
        Me.chkStep4C = New System.Windows.Forms.CheckBox
        Me.chkStep4B = New System.Windows.Forms.CheckBox
        Me.chkStep4A = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tP4 = New System.Windows.Forms.TabPage
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.btnTab4Set2 = New System.Windows.Forms.Button
        Me.Label22 = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.btnTab4Set1 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.btnTab4Writer = New System.Windows.Forms.Button
        Me.btnTab4Cer = New System.Windows.Forms.Button
        Me.btnTab4SSL = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.btnTab4Family = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape13 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape12 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape11 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape10 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tP5 = New System.Windows.Forms.TabPage
        Me.btnTab5SetLan = New System.Windows.Forms.Button
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.btnTab5Set2 = New System.Windows.Forms.Button
        Me.btnTab5Del = New System.Windows.Forms.Button
        Me.btnTab5AddVPN = New System.Windows.Forms.Button
        Me.btnTab5Add = New System.Windows.Forms.Button
        Me.lstTab5 = New System.Windows.Forms.ListBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.btnTab5Set = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer4 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape15 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape14 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tP6 = New System.Windows.Forms.TabPage
        Me.btnTab6Set = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.comTab6 = New System.Windows.Forms.ComboBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.btnTab6Etc = New System.Windows.Forms.Button
        Me.Label31 = New System.Windows.Forms.Label
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.chkTab6 = New System.Windows.Forms.CheckBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.btnTab6Basic = New System.Windows.Forms.Button
        Me.Label28 = New System.Windows.Forms.Label
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer5 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape19 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape18 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape17 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape16 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tP7 = New System.Windows.Forms.TabPage
        Me.Label41 = New System.Windows.Forms.Label
        Me.btnTab7Reset = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.btnTab7Reset2 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.panStep8List = New System.Windows.Forms.Panel
        Me.ShapeContainer6 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape21 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape20 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.tabMain.SuspendLayout()
        Me.tP1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tP2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.panStep1D.SuspendLayout()
        CType(Me.tBarStep1D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep1C.SuspendLayout()
        CType(Me.tBarStep1C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep1B.SuspendLayout()
        CType(Me.tBarStep1B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep1A.SuspendLayout()
        CType(Me.tBarStep1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStep1Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tP3.SuspendLayout()
        CType(Me.tbarStep4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tP4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tP5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tP6.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tP7.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tP1)
        Me.tabMain.Controls.Add(Me.tP2)
        Me.tabMain.Controls.Add(Me.tP3)
        Me.tabMain.Controls.Add(Me.tP4)
        Me.tabMain.Controls.Add(Me.tP5)
        Me.tabMain.Controls.Add(Me.tP6)
        Me.tabMain.Controls.Add(Me.tP7)
        Me.tabMain.Location = New System.Drawing.Point(13, 13)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(459, 478)
        Me.tabMain.TabIndex = 0
        '
        'tP1
        '
        Me.tP1.Controls.Add(Me.T1Value54)
        Me.tP1.Controls.Add(Me.btnT1Value53)
        Me.tP1.Controls.Add(Me.btnT1Value52)
        Me.tP1.Controls.Add(Me.btnT1Value51)
        Me.tP1.Controls.Add(Me.btnT1Value42)
        Me.tP1.Controls.Add(Me.btnT1Value41)
        Me.tP1.Controls.Add(Me.btnT1Value3)
        Me.tP1.Controls.Add(Me.Label8)
        Me.tP1.Controls.Add(Me.Label7)
        Me.tP1.Controls.Add(Me.Label6)
        Me.tP1.Controls.Add(Me.Label5)
        Me.tP1.Controls.Add(Me.Label4)
        Me.tP1.Controls.Add(Me.Label3)
        Me.tP1.Controls.Add(Me.btnT1Value13)
        Me.tP1.Controls.Add(Me.btnT1Value12)
        Me.tP1.Controls.Add(Me.btnT1Value11)
        Me.tP1.Controls.Add(Me.chkT1Value4)
        Me.tP1.Controls.Add(Me.rdoT1Value22)
        Me.tP1.Controls.Add(Me.rdoT1Value21)
        Me.tP1.Controls.Add(Me.txtT1Value1)
        Me.tP1.Controls.Add(Me.PictureBox1)
        Me.tP1.Controls.Add(Me.Label2)
        Me.tP1.Controls.Add(Me.Label1)
        Me.tP1.Controls.Add(Me.ShapeContainer1)
        Me.tP1.Location = New System.Drawing.Point(4, 21)
        Me.tP1.Name = "tP1"
        Me.tP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tP1.Size = New System.Drawing.Size(451, 453)
        Me.tP1.TabIndex = 0
        Me.tP1.Text = "일반"
        Me.tP1.UseVisualStyleBackColor = True
        '
        'T1Value54
        '
        Me.T1Value54.Location = New System.Drawing.Point(341, 398)
        Me.T1Value54.Name = "T1Value54"
        Me.T1Value54.Size = New System.Drawing.Size(93, 23)
        Me.T1Value54.TabIndex = 45
        Me.T1Value54.Text = "접근성(&E)"
        Me.T1Value54.UseVisualStyleBackColor = True
        '
        'btnT1Value53
        '
        Me.btnT1Value53.Location = New System.Drawing.Point(236, 398)
        Me.btnT1Value53.Name = "btnT1Value53"
        Me.btnT1Value53.Size = New System.Drawing.Size(93, 23)
        Me.btnT1Value53.TabIndex = 44
        Me.btnT1Value53.Text = "글꼴(&N)"
        Me.btnT1Value53.UseVisualStyleBackColor = True
        '
        'btnT1Value52
        '
        Me.btnT1Value52.Location = New System.Drawing.Point(124, 398)
        Me.btnT1Value52.Name = "btnT1Value52"
        Me.btnT1Value52.Size = New System.Drawing.Size(93, 23)
        Me.btnT1Value52.TabIndex = 43
        Me.btnT1Value52.Text = "언어(&L)"
        Me.btnT1Value52.UseVisualStyleBackColor = True
        '
        'btnT1Value51
        '
        Me.btnT1Value51.Location = New System.Drawing.Point(15, 398)
        Me.btnT1Value51.Name = "btnT1Value51"
        Me.btnT1Value51.Size = New System.Drawing.Size(93, 23)
        Me.btnT1Value51.TabIndex = 42
        Me.btnT1Value51.Text = "색(&O)"
        Me.btnT1Value51.UseVisualStyleBackColor = True
        '
        'btnT1Value42
        '
        Me.btnT1Value42.Location = New System.Drawing.Point(355, 335)
        Me.btnT1Value42.Name = "btnT1Value42"
        Me.btnT1Value42.Size = New System.Drawing.Size(80, 23)
        Me.btnT1Value42.TabIndex = 41
        Me.btnT1Value42.Text = "설정(&S)"
        Me.btnT1Value42.UseVisualStyleBackColor = True
        '
        'btnT1Value41
        '
        Me.btnT1Value41.Location = New System.Drawing.Point(269, 335)
        Me.btnT1Value41.Name = "btnT1Value41"
        Me.btnT1Value41.Size = New System.Drawing.Size(80, 23)
        Me.btnT1Value41.TabIndex = 40
        Me.btnT1Value41.Text = "삭제(&D)..."
        Me.btnT1Value41.UseVisualStyleBackColor = True
        '
        'btnT1Value3
        '
        Me.btnT1Value3.Location = New System.Drawing.Point(355, 251)
        Me.btnT1Value3.Name = "btnT1Value3"
        Me.btnT1Value3.Size = New System.Drawing.Size(80, 23)
        Me.btnT1Value3.TabIndex = 39
        Me.btnT1Value3.Text = "탭(&T)"
        Me.btnT1Value3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(31, 253)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(385, 14)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "탭 사용에 관련된 옵션을 변경합니다."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(31, 302)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(385, 25)
        Me.Label7.TabIndex = 37
        Me.Label7.Text = "임시 파일, 열어본 페이지 목록, 쿠키, 저장된 암호 및 웹 양식 정보를 삭제합니다."
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(13, 373)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 36
        Me.Label6.Text = "모양"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 12)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "검색 기록"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(17, 12)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "탭"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 157)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 12)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "시작 옵션"
        '
        'btnT1Value13
        '
        Me.btnT1Value13.Location = New System.Drawing.Point(315, 122)
        Me.btnT1Value13.Name = "btnT1Value13"
        Me.btnT1Value13.Size = New System.Drawing.Size(120, 23)
        Me.btnT1Value13.TabIndex = 32
        Me.btnT1Value13.Text = "새 탭 사용(&U)"
        Me.btnT1Value13.UseVisualStyleBackColor = True
        '
        'btnT1Value12
        '
        Me.btnT1Value12.Location = New System.Drawing.Point(189, 122)
        Me.btnT1Value12.Name = "btnT1Value12"
        Me.btnT1Value12.Size = New System.Drawing.Size(120, 23)
        Me.btnT1Value12.TabIndex = 31
        Me.btnT1Value12.Text = "기본값 사용(&F)"
        Me.btnT1Value12.UseVisualStyleBackColor = True
        '
        'btnT1Value11
        '
        Me.btnT1Value11.Location = New System.Drawing.Point(63, 122)
        Me.btnT1Value11.Name = "btnT1Value11"
        Me.btnT1Value11.Size = New System.Drawing.Size(120, 23)
        Me.btnT1Value11.TabIndex = 30
        Me.btnT1Value11.Text = "현재 페이지(&C)"
        Me.btnT1Value11.UseVisualStyleBackColor = True
        '
        'chkT1Value4
        '
        Me.chkT1Value4.AutoSize = True
        Me.chkT1Value4.BackColor = System.Drawing.Color.Transparent
        Me.chkT1Value4.Location = New System.Drawing.Point(33, 335)
        Me.chkT1Value4.Name = "chkT1Value4"
        Me.chkT1Value4.Size = New System.Drawing.Size(160, 16)
        Me.chkT1Value4.TabIndex = 29
        Me.chkT1Value4.Text = "종료할 때 검색 기록 삭제"
        Me.chkT1Value4.UseVisualStyleBackColor = False
        '
        'rdoT1Value22
        '
        Me.rdoT1Value22.AutoSize = True
        Me.rdoT1Value22.BackColor = System.Drawing.Color.Transparent
        Me.rdoT1Value22.Location = New System.Drawing.Point(33, 201)
        Me.rdoT1Value22.Name = "rdoT1Value22"
        Me.rdoT1Value22.Size = New System.Drawing.Size(115, 16)
        Me.rdoT1Value22.TabIndex = 28
        Me.rdoT1Value22.TabStop = True
        Me.rdoT1Value22.Text = "홈 페이지로 시작"
        Me.rdoT1Value22.UseVisualStyleBackColor = False
        '
        'rdoT1Value21
        '
        Me.rdoT1Value21.AutoSize = True
        Me.rdoT1Value21.BackColor = System.Drawing.Color.Transparent
        Me.rdoT1Value21.Location = New System.Drawing.Point(33, 179)
        Me.rdoT1Value21.Name = "rdoT1Value21"
        Me.rdoT1Value21.Size = New System.Drawing.Size(167, 16)
        Me.rdoT1Value21.TabIndex = 27
        Me.rdoT1Value21.TabStop = True
        Me.rdoT1Value21.Text = "마지막 세션의 탭으로 시작"
        Me.rdoT1Value21.UseVisualStyleBackColor = False
        '
        'txtT1Value1
        '
        Me.txtT1Value1.Location = New System.Drawing.Point(83, 54)
        Me.txtT1Value1.Multiline = True
        Me.txtT1Value1.Name = "txtT1Value1"
        Me.txtT1Value1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtT1Value1.Size = New System.Drawing.Size(352, 61)
        Me.txtT1Value1.TabIndex = 26
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(24, 37)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(80, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(355, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "홈페이지 탭을 만들려면 한 줄에 하나씩 주소를 입력하십시오.(&R)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "홈 페이지"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(445, 447)
        Me.ShapeContainer1.TabIndex = 3
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 59
        Me.LineShape5.X2 = 430
        Me.LineShape5.Y1 = 376
        Me.LineShape5.Y2 = 376
        '
        'LineShape4
        '
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 90
        Me.LineShape4.X2 = 430
        Me.LineShape4.Y1 = 282
        Me.LineShape4.Y2 = 282
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 50
        Me.LineShape3.X2 = 430
        Me.LineShape3.Y1 = 233
        Me.LineShape3.Y2 = 233
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 100
        Me.LineShape2.X2 = 430
        Me.LineShape2.Y1 = 159
        Me.LineShape2.Y2 = 159
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 100
        Me.LineShape1.X2 = 430
        Me.LineShape1.Y1 = 15
        Me.LineShape1.Y2 = 15
        '
        'tP2
        '
        Me.tP2.Controls.Add(Me.btnTab1Reset)
        Me.tP2.Controls.Add(Me.btnStep1Site)
        Me.tP2.Controls.Add(Me.GroupBox1)
        Me.tP2.Controls.Add(Me.lblStep1Contents)
        Me.tP2.Controls.Add(Me.lblStep1Title)
        Me.tP2.Controls.Add(Me.picStep1Icon)
        Me.tP2.Controls.Add(Me.lvStep1)
        Me.tP2.Controls.Add(Me.Label9)
        Me.tP2.Location = New System.Drawing.Point(4, 21)
        Me.tP2.Name = "tP2"
        Me.tP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tP2.Size = New System.Drawing.Size(451, 453)
        Me.tP2.TabIndex = 1
        Me.tP2.Text = "보안"
        Me.tP2.UseVisualStyleBackColor = True
        '
        'btnTab1Reset
        '
        Me.btnTab1Reset.Location = New System.Drawing.Point(195, 421)
        Me.btnTab1Reset.Name = "btnTab1Reset"
        Me.btnTab1Reset.Size = New System.Drawing.Size(243, 23)
        Me.btnTab1Reset.TabIndex = 51
        Me.btnTab1Reset.Text = "모든 영역을 기본 수준으로 다시 설정(&R)"
        Me.btnTab1Reset.UseVisualStyleBackColor = True
        '
        'btnStep1Site
        '
        Me.btnStep1Site.Location = New System.Drawing.Point(363, 138)
        Me.btnStep1Site.Name = "btnStep1Site"
        Me.btnStep1Site.Size = New System.Drawing.Size(75, 23)
        Me.btnStep1Site.TabIndex = 49
        Me.btnStep1Site.Text = "사이트(&S)"
        Me.btnStep1Site.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnStep1Basic)
        Me.GroupBox1.Controls.Add(Me.btnStep1User)
        Me.GroupBox1.Controls.Add(Me.panStep1D)
        Me.GroupBox1.Controls.Add(Me.panStep1C)
        Me.GroupBox1.Controls.Add(Me.panStep1B)
        Me.GroupBox1.Controls.Add(Me.panStep1A)
        Me.GroupBox1.Controls.Add(Me.chkStep1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(426, 205)
        Me.GroupBox1.TabIndex = 48
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "이 영역에 적용할 보안 수준(L)"
        '
        'btnStep1Basic
        '
        Me.btnStep1Basic.Location = New System.Drawing.Point(345, 175)
        Me.btnStep1Basic.Name = "btnStep1Basic"
        Me.btnStep1Basic.Size = New System.Drawing.Size(75, 23)
        Me.btnStep1Basic.TabIndex = 51
        Me.btnStep1Basic.Text = "기본 수준"
        Me.btnStep1Basic.UseVisualStyleBackColor = True
        '
        'btnStep1User
        '
        Me.btnStep1User.Location = New System.Drawing.Point(150, 174)
        Me.btnStep1User.Name = "btnStep1User"
        Me.btnStep1User.Size = New System.Drawing.Size(189, 23)
        Me.btnStep1User.TabIndex = 50
        Me.btnStep1User.Text = "사용자 지정 수준(&C)..."
        Me.btnStep1User.UseVisualStyleBackColor = True
        '
        'panStep1D
        '
        Me.panStep1D.Controls.Add(Me.lblStep1DSet2)
        Me.panStep1D.Controls.Add(Me.lblStep1DSet1)
        Me.panStep1D.Controls.Add(Me.lblStep1DTitle)
        Me.panStep1D.Controls.Add(Me.tBarStep1D)
        Me.panStep1D.Location = New System.Drawing.Point(72, 175)
        Me.panStep1D.Name = "panStep1D"
        Me.panStep1D.Size = New System.Drawing.Size(27, 39)
        Me.panStep1D.TabIndex = 45
        Me.panStep1D.Visible = False
        '
        'lblStep1DSet2
        '
        Me.lblStep1DSet2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1DSet2.Location = New System.Drawing.Point(72, 50)
        Me.lblStep1DSet2.Name = "lblStep1DSet2"
        Me.lblStep1DSet2.Size = New System.Drawing.Size(336, 73)
        Me.lblStep1DSet2.TabIndex = 47
        Me.lblStep1DSet2.Text = "- 위험성 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " & _
        "최대 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 보안 수준이 ..."
        '
        'lblStep1DSet1
        '
        Me.lblStep1DSet1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1DSet1.Location = New System.Drawing.Point(74, 28)
        Me.lblStep1DSet1.Name = "lblStep1DSet1"
        Me.lblStep1DSet1.Size = New System.Drawing.Size(237, 16)
        Me.lblStep1DSet1.TabIndex = 46
        Me.lblStep1DSet1.Text = "높음"
        '
        'lblStep1DTitle
        '
        Me.lblStep1DTitle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1DTitle.Location = New System.Drawing.Point(6, 5)
        Me.lblStep1DTitle.Name = "lblStep1DTitle"
        Me.lblStep1DTitle.Size = New System.Drawing.Size(259, 13)
        Me.lblStep1DTitle.TabIndex = 45
        Me.lblStep1DTitle.Text = "이 영역에 허용된 수준 : 모두"
        '
        'tBarStep1D
        '
        Me.tBarStep1D.BackColor = System.Drawing.Color.White
        Me.tBarStep1D.LargeChange = 1
        Me.tBarStep1D.Location = New System.Drawing.Point(8, 28)
        Me.tBarStep1D.Maximum = 4
        Me.tBarStep1D.Name = "tBarStep1D"
        Me.tBarStep1D.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tBarStep1D.Size = New System.Drawing.Size(42, 93)
        Me.tBarStep1D.TabIndex = 44
        Me.tBarStep1D.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'panStep1C
        '
        Me.panStep1C.Controls.Add(Me.lblStep1CSet2)
        Me.panStep1C.Controls.Add(Me.lblStep1CSet1)
        Me.panStep1C.Controls.Add(Me.lblStep1CTitle)
        Me.panStep1C.Controls.Add(Me.tBarStep1C)
        Me.panStep1C.Location = New System.Drawing.Point(34, 175)
        Me.panStep1C.Name = "panStep1C"
        Me.panStep1C.Size = New System.Drawing.Size(32, 44)
        Me.panStep1C.TabIndex = 45
        Me.panStep1C.Visible = False
        '
        'lblStep1CSet2
        '
        Me.lblStep1CSet2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1CSet2.Location = New System.Drawing.Point(72, 50)
        Me.lblStep1CSet2.Name = "lblStep1CSet2"
        Me.lblStep1CSet2.Size = New System.Drawing.Size(336, 73)
        Me.lblStep1CSet2.TabIndex = 47
        Me.lblStep1CSet2.Text = "- 위험성 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " & _
        "최대 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 보안 수준이 ..."
        '
        'lblStep1CSet1
        '
        Me.lblStep1CSet1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1CSet1.Location = New System.Drawing.Point(74, 28)
        Me.lblStep1CSet1.Name = "lblStep1CSet1"
        Me.lblStep1CSet1.Size = New System.Drawing.Size(237, 16)
        Me.lblStep1CSet1.TabIndex = 46
        Me.lblStep1CSet1.Text = "높음"
        '
        'lblStep1CTitle
        '
        Me.lblStep1CTitle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1CTitle.Location = New System.Drawing.Point(6, 5)
        Me.lblStep1CTitle.Name = "lblStep1CTitle"
        Me.lblStep1CTitle.Size = New System.Drawing.Size(259, 13)
        Me.lblStep1CTitle.TabIndex = 45
        Me.lblStep1CTitle.Text = "이 영역에 허용된 수준 : 모두"
        '
        'tBarStep1C
        '
        Me.tBarStep1C.BackColor = System.Drawing.Color.White
        Me.tBarStep1C.LargeChange = 1
        Me.tBarStep1C.Location = New System.Drawing.Point(8, 28)
        Me.tBarStep1C.Maximum = 4
        Me.tBarStep1C.Name = "tBarStep1C"
        Me.tBarStep1C.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tBarStep1C.Size = New System.Drawing.Size(42, 93)
        Me.tBarStep1C.TabIndex = 44
        Me.tBarStep1C.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'panStep1B
        '
        Me.panStep1B.Controls.Add(Me.lblStep1BSet2)
        Me.panStep1B.Controls.Add(Me.lblStep1BSet1)
        Me.panStep1B.Controls.Add(Me.lblStep1BTitle)
        Me.panStep1B.Controls.Add(Me.tBarStep1B)
        Me.panStep1B.Location = New System.Drawing.Point(5, 175)
        Me.panStep1B.Name = "panStep1B"
        Me.panStep1B.Size = New System.Drawing.Size(22, 37)
        Me.panStep1B.TabIndex = 45
        Me.panStep1B.Visible = False
        '
        'lblStep1BSet2
        '
        Me.lblStep1BSet2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1BSet2.Location = New System.Drawing.Point(72, 50)
        Me.lblStep1BSet2.Name = "lblStep1BSet2"
        Me.lblStep1BSet2.Size = New System.Drawing.Size(336, 73)
        Me.lblStep1BSet2.TabIndex = 47
        Me.lblStep1BSet2.Text = "- 위험성 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " & _
        "최대 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 보안 수준이 ..."
        '
        'lblStep1BSet1
        '
        Me.lblStep1BSet1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1BSet1.Location = New System.Drawing.Point(74, 28)
        Me.lblStep1BSet1.Name = "lblStep1BSet1"
        Me.lblStep1BSet1.Size = New System.Drawing.Size(237, 16)
        Me.lblStep1BSet1.TabIndex = 46
        Me.lblStep1BSet1.Text = "높음"
        '
        'lblStep1BTitle
        '
        Me.lblStep1BTitle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1BTitle.Location = New System.Drawing.Point(6, 5)
        Me.lblStep1BTitle.Name = "lblStep1BTitle"
        Me.lblStep1BTitle.Size = New System.Drawing.Size(259, 13)
        Me.lblStep1BTitle.TabIndex = 45
        Me.lblStep1BTitle.Text = "이 영역에 허용된 수준 : 모두"
        '
        'tBarStep1B
        '
        Me.tBarStep1B.BackColor = System.Drawing.Color.White
        Me.tBarStep1B.LargeChange = 1
        Me.tBarStep1B.Location = New System.Drawing.Point(8, 28)
        Me.tBarStep1B.Maximum = 4
        Me.tBarStep1B.Name = "tBarStep1B"
        Me.tBarStep1B.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tBarStep1B.Size = New System.Drawing.Size(42, 93)
        Me.tBarStep1B.TabIndex = 44
        Me.tBarStep1B.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'panStep1A
        '
        Me.panStep1A.Controls.Add(Me.lblStep1ASet2)
        Me.panStep1A.Controls.Add(Me.lblStep1ASet1)
        Me.panStep1A.Controls.Add(Me.lblStep1ATitle)
        Me.panStep1A.Controls.Add(Me.tBarStep1A)
        Me.panStep1A.Location = New System.Drawing.Point(5, 15)
        Me.panStep1A.Name = "panStep1A"
        Me.panStep1A.Size = New System.Drawing.Size(415, 129)
        Me.panStep1A.TabIndex = 44
        '
        'lblStep1ASet2
        '
        Me.lblStep1ASet2.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1ASet2.Location = New System.Drawing.Point(72, 50)
        Me.lblStep1ASet2.Name = "lblStep1ASet2"
        Me.lblStep1ASet2.Size = New System.Drawing.Size(336, 73)
        Me.lblStep1ASet2.TabIndex = 47
        Me.lblStep1ASet2.Text = "- 위험성 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- " & _
        "최대 ..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 보안 수준이 ..."
        '
        'lblStep1ASet1
        '
        Me.lblStep1ASet1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1ASet1.Location = New System.Drawing.Point(74, 28)
        Me.lblStep1ASet1.Name = "lblStep1ASet1"
        Me.lblStep1ASet1.Size = New System.Drawing.Size(237, 16)
        Me.lblStep1ASet1.TabIndex = 46
        Me.lblStep1ASet1.Text = "높음"
        '
        'lblStep1ATitle
        '
        Me.lblStep1ATitle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1ATitle.Location = New System.Drawing.Point(6, 5)
        Me.lblStep1ATitle.Name = "lblStep1ATitle"
        Me.lblStep1ATitle.Size = New System.Drawing.Size(259, 13)
        Me.lblStep1ATitle.TabIndex = 45
        Me.lblStep1ATitle.Text = "이 영역에 허용된 수준 : 모두"
        '
        'tBarStep1A
        '
        Me.tBarStep1A.BackColor = System.Drawing.Color.White
        Me.tBarStep1A.LargeChange = 1
        Me.tBarStep1A.Location = New System.Drawing.Point(8, 28)
        Me.tBarStep1A.Maximum = 4
        Me.tBarStep1A.Minimum = 2
        Me.tBarStep1A.Name = "tBarStep1A"
        Me.tBarStep1A.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tBarStep1A.Size = New System.Drawing.Size(42, 93)
        Me.tBarStep1A.TabIndex = 44
        Me.tBarStep1A.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.tBarStep1A.Value = 2
        '
        'chkStep1
        '
        Me.chkStep1.Location = New System.Drawing.Point(20, 149)
        Me.chkStep1.Name = "chkStep1"
        Me.chkStep1.Size = New System.Drawing.Size(338, 20)
        Me.chkStep1.TabIndex = 35
        Me.chkStep1.Text = "보호 모드 사용(Internet Explorer를 다시 시작해야 함)"
        Me.chkStep1.UseVisualStyleBackColor = True
        '
        'lblStep1Contents
        '
        Me.lblStep1Contents.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1Contents.Location = New System.Drawing.Point(76, 154)
        Me.lblStep1Contents.Name = "lblStep1Contents"
        Me.lblStep1Contents.Size = New System.Drawing.Size(259, 53)
        Me.lblStep1Contents.TabIndex = 46
        Me.lblStep1Contents.Text = "이 영역에는 사용자 컴퓨터나 파일을 손상 시키지 안않을 것으로 신뢰되는 웹 사이트가 포함됩니다."
        '
        'lblStep1Title
        '
        Me.lblStep1Title.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep1Title.Location = New System.Drawing.Point(76, 135)
        Me.lblStep1Title.Name = "lblStep1Title"
        Me.lblStep1Title.Size = New System.Drawing.Size(237, 16)
        Me.lblStep1Title.TabIndex = 45
        Me.lblStep1Title.Text = "신뢰할 수 있는 사이트"
        '
        'picStep1Icon
        '
        Me.picStep1Icon.Image = CType(resources.GetObject("picStep1Icon.Image"), System.Drawing.Image)
        Me.picStep1Icon.Location = New System.Drawing.Point(18, 138)
        Me.picStep1Icon.Margin = New System.Windows.Forms.Padding(0)
        Me.picStep1Icon.Name = "picStep1Icon"
        Me.picStep1Icon.Size = New System.Drawing.Size(32, 32)
        Me.picStep1Icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picStep1Icon.TabIndex = 44
        Me.picStep1Icon.TabStop = False
        '
        'lvStep1
        '
        Me.lvStep1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvStep1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4})
        Me.lvStep1.LargeImageList = Me.imgListM
        Me.lvStep1.Location = New System.Drawing.Point(12, 54)
        Me.lvStep1.MultiSelect = False
        Me.lvStep1.Name = "lvStep1"
        Me.lvStep1.Size = New System.Drawing.Size(426, 70)
        Me.lvStep1.TabIndex = 43
        Me.lvStep1.UseCompatibleStateImageBehavior = False
        '
        'imgListM
        '
        Me.imgListM.ImageStream = CType(resources.GetObject("imgListM.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgListM.TransparentColor = System.Drawing.Color.Transparent
        Me.imgListM.Images.SetKeyName(0, "iconie1.png")
        Me.imgListM.Images.SetKeyName(1, "iconie2.png")
        Me.imgListM.Images.SetKeyName(2, "iconie3.png")
        Me.imgListM.Images.SetKeyName(3, "iconie4.png")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(269, 12)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "보안 설정을 보거나 변경할 영역을 선택하십시오."
        '
        'tP3
        '
        Me.tP3.Controls.Add(Me.btnStep4Set)
        Me.tP3.Controls.Add(Me.btnStep4SiteDel)
        Me.tP3.Controls.Add(Me.btnStep4Basic)
        Me.tP3.Controls.Add(Me.btnStep4High)
        Me.tP3.Controls.Add(Me.btnStep4Get)
        Me.tP3.Controls.Add(Me.Label14)
        Me.tP3.Controls.Add(Me.Label13)
        Me.tP3.Controls.Add(Me.Label12)
        Me.tP3.Controls.Add(Me.btnStep4Site)
        Me.tP3.Controls.Add(Me.lblStep4B)
        Me.tP3.Controls.Add(Me.lblStep4A)
        Me.tP3.Controls.Add(Me.tbarStep4)
        Me.tP3.Controls.Add(Me.chkStep4C)
        Me.tP3.Controls.Add(Me.chkStep4B)
        Me.tP3.Controls.Add(Me.chkStep4A)
        Me.tP3.Controls.Add(Me.Label11)
        Me.tP3.Controls.Add(Me.Label10)
        Me.tP3.Controls.Add(Me.ShapeContainer2)
        Me.tP3.Location = New System.Drawing.Point(4, 21)
        Me.tP3.Name = "tP3"
        Me.tP3.Size = New System.Drawing.Size(451, 453)
        Me.tP3.TabIndex = 2
        Me.tP3.Text = "개인 정보"
        Me.tP3.UseVisualStyleBackColor = True
        '
        'btnStep4Set
        '
        Me.btnStep4Set.Location = New System.Drawing.Point(299, 349)
        Me.btnStep4Set.Name = "btnStep4Set"
        Me.btnStep4Set.Size = New System.Drawing.Size(118, 23)
        Me.btnStep4Set.TabIndex = 74
        Me.btnStep4Set.Text = "설정(&E)"
        Me.btnStep4Set.UseVisualStyleBackColor = True
        '
        'btnStep4SiteDel
        '
        Me.btnStep4SiteDel.Location = New System.Drawing.Point(299, 283)
        Me.btnStep4SiteDel.Name = "btnStep4SiteDel"
        Me.btnStep4SiteDel.Size = New System.Drawing.Size(118, 23)
        Me.btnStep4SiteDel.TabIndex = 73
        Me.btnStep4SiteDel.Text = "사이트 지우기(&C)"
        Me.btnStep4SiteDel.UseVisualStyleBackColor = True
        '
        'btnStep4Basic
        '
        Me.btnStep4Basic.Enabled = False
        Me.btnStep4Basic.Location = New System.Drawing.Point(321, 218)
        Me.btnStep4Basic.Name = "btnStep4Basic"
        Me.btnStep4Basic.Size = New System.Drawing.Size(96, 23)
        Me.btnStep4Basic.TabIndex = 72
        Me.btnStep4Basic.Text = "기본값(&D)"
        Me.btnStep4Basic.UseVisualStyleBackColor = True
        '
        'btnStep4High
        '
        Me.btnStep4High.Location = New System.Drawing.Point(219, 218)
        Me.btnStep4High.Name = "btnStep4High"
        Me.btnStep4High.Size = New System.Drawing.Size(96, 23)
        Me.btnStep4High.TabIndex = 71
        Me.btnStep4High.Text = "고급(&V)"
        Me.btnStep4High.UseVisualStyleBackColor = True
        '
        'btnStep4Get
        '
        Me.btnStep4Get.Enabled = False
        Me.btnStep4Get.Location = New System.Drawing.Point(117, 218)
        Me.btnStep4Get.Name = "btnStep4Get"
        Me.btnStep4Get.Size = New System.Drawing.Size(96, 23)
        Me.btnStep4Get.TabIndex = 70
        Me.btnStep4Get.Text = "가져오기(&I)"
        Me.btnStep4Get.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(13, 385)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 69
        Me.Label14.Text = "InPrivate"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(13, 329)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 12)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "팝업 차단"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 262)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "위치"
        '
        'btnStep4Site
        '
        Me.btnStep4Site.Location = New System.Drawing.Point(15, 218)
        Me.btnStep4Site.Name = "btnStep4Site"
        Me.btnStep4Site.Size = New System.Drawing.Size(96, 23)
        Me.btnStep4Site.TabIndex = 66
        Me.btnStep4Site.Text = "사이트(&S)"
        Me.btnStep4Site.UseVisualStyleBackColor = True
        '
        'lblStep4B
        '
        Me.lblStep4B.Location = New System.Drawing.Point(82, 93)
        Me.lblStep4B.Name = "lblStep4B"
        Me.lblStep4B.Size = New System.Drawing.Size(342, 113)
        Me.lblStep4B.TabIndex = 65
        Me.lblStep4B.Text = "- 압축된 개인 정보 취급" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 사용자의 명백한 .." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "- 사용자의 암시작.."
        '
        'lblStep4A
        '
        Me.lblStep4A.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep4A.Location = New System.Drawing.Point(82, 64)
        Me.lblStep4A.Name = "lblStep4A"
        Me.lblStep4A.Size = New System.Drawing.Size(241, 21)
        Me.lblStep4A.TabIndex = 64
        Me.lblStep4A.Text = "보통"
        '
        'tbarStep4
        '
        Me.tbarStep4.BackColor = System.Drawing.Color.White
        Me.tbarStep4.LargeChange = 1
        Me.tbarStep4.Location = New System.Drawing.Point(21, 64)
        Me.tbarStep4.Maximum = 5
        Me.tbarStep4.Name = "tbarStep4"
        Me.tbarStep4.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tbarStep4.Size = New System.Drawing.Size(42, 142)
        Me.tbarStep4.TabIndex = 63
        Me.tbarStep4.TickStyle = System.Windows.Forms.TickStyle.Both
        '
        'chkStep4C
        '
        Me.chkStep4C.Location = New System.Drawing.Point(15, 411)
        Me.chkStep4C.Name = "chkStep4C"
        Me.chkStep4C.Size = New System.Drawing.Size(417, 16)
        Me.chkStep4C.TabIndex = 62
        Me.chkStep4C.Text = "InPrivate 브라우징 시작 시 도구 모음 및 확장 프로그램 사용 안 함"
        Me.chkStep4C.UseVisualStyleBackColor = True
        '
        'chkStep4B
        '
        Me.chkStep4B.AutoSize = True
        Me.chkStep4B.Location = New System.Drawing.Point(15, 353)
        Me.chkStep4B.Name = "chkStep4B"
        Me.chkStep4B.Size = New System.Drawing.Size(104, 16)
        Me.chkStep4B.TabIndex = 61
        Me.chkStep4B.Text = "팝업 차단 사용"
        Me.chkStep4B.UseVisualStyleBackColor = True
        '
        'chkStep4A
        '
        Me.chkStep4A.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkStep4A.Location = New System.Drawing.Point(15, 286)
        Me.chkStep4A.Name = "chkStep4A"
        Me.chkStep4A.Size = New System.Drawing.Size(286, 30)
        Me.chkStep4A.TabIndex = 60
        Me.chkStep4A.Text = "웹 사이트에서 사용자의 위치 정보 요청을 허용 안 함"
        Me.chkStep4A.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(19, 40)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(229, 12)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "인터넷 영역에 대한 설정을 선택하십시오."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(13, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "설정"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6})
        Me.ShapeContainer2.Size = New System.Drawing.Size(451, 453)
        Me.ShapeContainer2.TabIndex = 2
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 80
        Me.LineShape9.X2 = 425
        Me.LineShape9.Y1 = 390
        Me.LineShape9.Y2 = 390
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 85
        Me.LineShape8.X2 = 425
        Me.LineShape8.Y1 = 335
        Me.LineShape8.Y2 = 335
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 60
        Me.LineShape7.X2 = 425
        Me.LineShape7.Y1 = 269
        Me.LineShape7.Y2 = 269
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 60
        Me.LineShape6.X2 = 425
        Me.LineShape6.Y1 = 22
        Me.LineShape6.Y2 = 22
        '
        'tP4
        '
        Me.tP4.Controls.Add(Me.PictureBox5)
        Me.tP4.Controls.Add(Me.btnTab4Set2)
        Me.tP4.Controls.Add(Me.Label22)
        Me.tP4.Controls.Add(Me.PictureBox4)
        Me.tP4.Controls.Add(Me.btnTab4Set1)
        Me.tP4.Controls.Add(Me.Label21)
        Me.tP4.Controls.Add(Me.btnTab4Writer)
        Me.tP4.Controls.Add(Me.btnTab4Cer)
        Me.tP4.Controls.Add(Me.btnTab4SSL)
        Me.tP4.Controls.Add(Me.Label20)
        Me.tP4.Controls.Add(Me.PictureBox3)
        Me.tP4.Controls.Add(Me.btnTab4Family)
        Me.tP4.Controls.Add(Me.Label19)
        Me.tP4.Controls.Add(Me.Label15)
        Me.tP4.Controls.Add(Me.Label16)
        Me.tP4.Controls.Add(Me.Label17)
        Me.tP4.Controls.Add(Me.PictureBox2)
        Me.tP4.Controls.Add(Me.Label18)
        Me.tP4.Controls.Add(Me.ShapeContainer3)
        Me.tP4.Location = New System.Drawing.Point(4, 21)
        Me.tP4.Name = "tP4"
        Me.tP4.Size = New System.Drawing.Size(451, 453)
        Me.tP4.TabIndex = 3
        Me.tP4.Text = "내용"
        Me.tP4.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(29, 293)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 54
        Me.PictureBox5.TabStop = False
        '
        'btnTab4Set2
        '
        Me.btnTab4Set2.Location = New System.Drawing.Point(307, 288)
        Me.btnTab4Set2.Name = "btnTab4Set2"
        Me.btnTab4Set2.Size = New System.Drawing.Size(120, 23)
        Me.btnTab4Set2.TabIndex = 53
        Me.btnTab4Set2.Text = "설정(&N)"
        Me.btnTab4Set2.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(77, 293)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(221, 12)
        Me.Label22.TabIndex = 52
        Me.Label22.Text = "볼 수 있는 인터넷 콘텐츠를 제한합니다."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(29, 211)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 51
        Me.PictureBox4.TabStop = False
        '
        'btnTab4Set1
        '
        Me.btnTab4Set1.Location = New System.Drawing.Point(307, 206)
        Me.btnTab4Set1.Name = "btnTab4Set1"
        Me.btnTab4Set1.Size = New System.Drawing.Size(120, 23)
        Me.btnTab4Set1.TabIndex = 50
        Me.btnTab4Set1.Text = "설정(&T)"
        Me.btnTab4Set1.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(77, 211)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(221, 12)
        Me.Label21.TabIndex = 49
        Me.Label21.Text = "볼 수 있는 인터넷 콘텐츠를 제한합니다."
        '
        'btnTab4Writer
        '
        Me.btnTab4Writer.Location = New System.Drawing.Point(307, 141)
        Me.btnTab4Writer.Name = "btnTab4Writer"
        Me.btnTab4Writer.Size = New System.Drawing.Size(120, 23)
        Me.btnTab4Writer.TabIndex = 48
        Me.btnTab4Writer.Text = "게시자(&B)"
        Me.btnTab4Writer.UseVisualStyleBackColor = True
        '
        'btnTab4Cer
        '
        Me.btnTab4Cer.Location = New System.Drawing.Point(215, 141)
        Me.btnTab4Cer.Name = "btnTab4Cer"
        Me.btnTab4Cer.Size = New System.Drawing.Size(86, 23)
        Me.btnTab4Cer.TabIndex = 47
        Me.btnTab4Cer.Text = "인증서(&C)"
        Me.btnTab4Cer.UseVisualStyleBackColor = True
        '
        'btnTab4SSL
        '
        Me.btnTab4SSL.Location = New System.Drawing.Point(74, 141)
        Me.btnTab4SSL.Name = "btnTab4SSL"
        Me.btnTab4SSL.Size = New System.Drawing.Size(134, 23)
        Me.btnTab4SSL.TabIndex = 46
        Me.btnTab4SSL.Text = "SSL 상태 지우기(&S)"
        Me.btnTab4SSL.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(77, 118)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(244, 12)
        Me.Label20.TabIndex = 44
        Me.Label20.Text = "암호화된 연결 및 ID에 인증서를 사용합니다."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(29, 118)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 43
        Me.PictureBox3.TabStop = False
        '
        'btnTab4Family
        '
        Me.btnTab4Family.Location = New System.Drawing.Point(307, 35)
        Me.btnTab4Family.Name = "btnTab4Family"
        Me.btnTab4Family.Size = New System.Drawing.Size(120, 23)
        Me.btnTab4Family.TabIndex = 42
        Me.btnTab4Family.Text = "가족 보호 설정(&F)"
        Me.btnTab4Family.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(77, 40)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(221, 12)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "볼 수 있는 인터넷 콘텐츠를 제한합니다."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(18, 268)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 12)
        Me.Label15.TabIndex = 40
        Me.Label15.Text = "피드 및 웹 조각"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(18, 189)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(57, 12)
        Me.Label16.TabIndex = 39
        Me.Label16.Text = "자동 완성"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(18, 97)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 38
        Me.Label17.Text = "인증서"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(29, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(18, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 12)
        Me.Label18.TabIndex = 36
        Me.Label18.Text = "가족 보호 설정"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape13, Me.LineShape12, Me.LineShape11, Me.LineShape10})
        Me.ShapeContainer3.Size = New System.Drawing.Size(451, 453)
        Me.ShapeContainer3.TabIndex = 55
        Me.ShapeContainer3.TabStop = False
        '
        'LineShape13
        '
        Me.LineShape13.Name = "LineShape13"
        Me.LineShape13.X1 = 140
        Me.LineShape13.X2 = 424
        Me.LineShape13.Y1 = 273
        Me.LineShape13.Y2 = 273
        '
        'LineShape12
        '
        Me.LineShape12.Name = "LineShape12"
        Me.LineShape12.X1 = 100
        Me.LineShape12.X2 = 424
        Me.LineShape12.Y1 = 195
        Me.LineShape12.Y2 = 195
        '
        'LineShape11
        '
        Me.LineShape11.Name = "LineShape11"
        Me.LineShape11.X1 = 90
        Me.LineShape11.X2 = 424
        Me.LineShape11.Y1 = 100
        Me.LineShape11.Y2 = 100
        '
        'LineShape10
        '
        Me.LineShape10.Name = "LineShape10"
        Me.LineShape10.X1 = 127
        Me.LineShape10.X2 = 427
        Me.LineShape10.Y1 = 24
        Me.LineShape10.Y2 = 24
        '
        'tP5
        '
        Me.tP5.Controls.Add(Me.btnTab5SetLan)
        Me.tP5.Controls.Add(Me.Label27)
        Me.tP5.Controls.Add(Me.Label26)
        Me.tP5.Controls.Add(Me.Label25)
        Me.tP5.Controls.Add(Me.btnTab5Set2)
        Me.tP5.Controls.Add(Me.btnTab5Del)
        Me.tP5.Controls.Add(Me.btnTab5AddVPN)
        Me.tP5.Controls.Add(Me.btnTab5Add)
        Me.tP5.Controls.Add(Me.lstTab5)
        Me.tP5.Controls.Add(Me.Label24)
        Me.tP5.Controls.Add(Me.btnTab5Set)
        Me.tP5.Controls.Add(Me.Label23)
        Me.tP5.Controls.Add(Me.PictureBox6)
        Me.tP5.Controls.Add(Me.ShapeContainer4)
        Me.tP5.Location = New System.Drawing.Point(4, 21)
        Me.tP5.Name = "tP5"
        Me.tP5.Size = New System.Drawing.Size(451, 518)
        Me.tP5.TabIndex = 4
        Me.tP5.Text = "연결"
        Me.tP5.UseVisualStyleBackColor = True
        '
        'btnTab5SetLan
        '
        Me.btnTab5SetLan.Location = New System.Drawing.Point(327, 351)
        Me.btnTab5SetLan.Name = "btnTab5SetLan"
        Me.btnTab5SetLan.Size = New System.Drawing.Size(110, 23)
        Me.btnTab5SetLan.TabIndex = 57
        Me.btnTab5SetLan.Text = "LAN 설정(&L)"
        Me.btnTab5SetLan.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(17, 351)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(304, 28)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "LAN 설정은 전화 연결 설정에 적용되지 않습니다. 전화 연결을 설정하려면 위의 [설정]을 선" & _
            "택하십시오."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(17, 330)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(57, 12)
        Me.Label26.TabIndex = 55
        Me.Label26.Text = "LAN 설정"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(17, 224)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(294, 28)
        Me.Label25.TabIndex = 54
        Me.Label25.Text = "연결에 필요한 프록시 서버를 구성하려면 [설정]을 선택하십시오."
        '
        'btnTab5Set2
        '
        Me.btnTab5Set2.Enabled = False
        Me.btnTab5Set2.Location = New System.Drawing.Point(327, 219)
        Me.btnTab5Set2.Name = "btnTab5Set2"
        Me.btnTab5Set2.Size = New System.Drawing.Size(110, 23)
        Me.btnTab5Set2.TabIndex = 53
        Me.btnTab5Set2.Text = "설정(&S)"
        Me.btnTab5Set2.UseVisualStyleBackColor = True
        '
        'btnTab5Del
        '
        Me.btnTab5Del.Enabled = False
        Me.btnTab5Del.Location = New System.Drawing.Point(327, 158)
        Me.btnTab5Del.Name = "btnTab5Del"
        Me.btnTab5Del.Size = New System.Drawing.Size(110, 23)
        Me.btnTab5Del.TabIndex = 52
        Me.btnTab5Del.Text = "제거(&R)"
        Me.btnTab5Del.UseVisualStyleBackColor = True
        '
        'btnTab5AddVPN
        '
        Me.btnTab5AddVPN.Location = New System.Drawing.Point(327, 129)
        Me.btnTab5AddVPN.Name = "btnTab5AddVPN"
        Me.btnTab5AddVPN.Size = New System.Drawing.Size(110, 23)
        Me.btnTab5AddVPN.TabIndex = 51
        Me.btnTab5AddVPN.Text = "VPN 추가(&D)..."
        Me.btnTab5AddVPN.UseVisualStyleBackColor = True
        '
        'btnTab5Add
        '
        Me.btnTab5Add.Location = New System.Drawing.Point(327, 100)
        Me.btnTab5Add.Name = "btnTab5Add"
        Me.btnTab5Add.Size = New System.Drawing.Size(110, 23)
        Me.btnTab5Add.TabIndex = 50
        Me.btnTab5Add.Text = "추가(&D)"
        Me.btnTab5Add.UseVisualStyleBackColor = True
        '
        'lstTab5
        '
        Me.lstTab5.FormattingEnabled = True
        Me.lstTab5.ItemHeight = 12
        Me.lstTab5.Location = New System.Drawing.Point(19, 100)
        Me.lstTab5.Name = "lstTab5"
        Me.lstTab5.Size = New System.Drawing.Size(292, 112)
        Me.lstTab5.TabIndex = 49
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(17, 75)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(246, 12)
        Me.Label24.TabIndex = 47
        Me.Label24.Text = "전화(광대역) 연결 및 VPN(가상 사설망)설정"
        '
        'btnTab5Set
        '
        Me.btnTab5Set.Location = New System.Drawing.Point(327, 12)
        Me.btnTab5Set.Name = "btnTab5Set"
        Me.btnTab5Set.Size = New System.Drawing.Size(110, 23)
        Me.btnTab5Set.TabIndex = 45
        Me.btnTab5Set.Text = "설정(&U)"
        Me.btnTab5Set.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(67, 17)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(254, 32)
        Me.Label23.TabIndex = 44
        Me.Label23.Text = "컴퓨터를 인터넷에 연결하려면 [설정]을 클릭하여 인터넷 연결 마법사를 실행하십시오."
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(19, 17)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 43
        Me.PictureBox6.TabStop = False
        '
        'ShapeContainer4
        '
        Me.ShapeContainer4.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer4.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer4.Name = "ShapeContainer4"
        Me.ShapeContainer4.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape15, Me.LineShape14})
        Me.ShapeContainer4.Size = New System.Drawing.Size(451, 518)
        Me.ShapeContainer4.TabIndex = 58
        Me.ShapeContainer4.TabStop = False
        '
        'LineShape15
        '
        Me.LineShape15.Name = "LineShape15"
        Me.LineShape15.X1 = 107
        Me.LineShape15.X2 = 436
        Me.LineShape15.Y1 = 335
        Me.LineShape15.Y2 = 335
        '
        'LineShape14
        '
        Me.LineShape14.Name = "LineShape14"
        Me.LineShape14.X1 = 288
        Me.LineShape14.X2 = 436
        Me.LineShape14.Y1 = 80
        Me.LineShape14.Y2 = 80
        '
        'tP6
        '
        Me.tP6.Controls.Add(Me.btnTab6Set)
        Me.tP6.Controls.Add(Me.Label36)
        Me.tP6.Controls.Add(Me.Label35)
        Me.tP6.Controls.Add(Me.comTab6)
        Me.tP6.Controls.Add(Me.Label34)
        Me.tP6.Controls.Add(Me.Label33)
        Me.tP6.Controls.Add(Me.PictureBox9)
        Me.tP6.Controls.Add(Me.Label32)
        Me.tP6.Controls.Add(Me.btnTab6Etc)
        Me.tP6.Controls.Add(Me.Label31)
        Me.tP6.Controls.Add(Me.PictureBox8)
        Me.tP6.Controls.Add(Me.chkTab6)
        Me.tP6.Controls.Add(Me.Label30)
        Me.tP6.Controls.Add(Me.Label29)
        Me.tP6.Controls.Add(Me.btnTab6Basic)
        Me.tP6.Controls.Add(Me.Label28)
        Me.tP6.Controls.Add(Me.PictureBox7)
        Me.tP6.Controls.Add(Me.ShapeContainer5)
        Me.tP6.Location = New System.Drawing.Point(4, 21)
        Me.tP6.Name = "tP6"
        Me.tP6.Size = New System.Drawing.Size(451, 453)
        Me.tP6.TabIndex = 5
        Me.tP6.Text = "프로그램"
        Me.tP6.UseVisualStyleBackColor = True
        '
        'btnTab6Set
        '
        Me.btnTab6Set.Enabled = False
        Me.btnTab6Set.Location = New System.Drawing.Point(312, 322)
        Me.btnTab6Set.Name = "btnTab6Set"
        Me.btnTab6Set.Size = New System.Drawing.Size(118, 23)
        Me.btnTab6Set.TabIndex = 63
        Me.btnTab6Set.Text = "프로그램 설정(&S)"
        Me.btnTab6Set.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(37, 322)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(226, 32)
        Me.Label36.TabIndex = 62
        Me.Label36.Text = "전자 메일과 같은 다른 인터넷 서비스에 사용할 프로그램을 선택하세요."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(13, 296)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(93, 12)
        Me.Label35.TabIndex = 61
        Me.Label35.Text = "인터넷 프로그램"
        '
        'comTab6
        '
        Me.comTab6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comTab6.FormattingEnabled = True
        Me.comTab6.Items.AddRange(New Object() {"Microsoft Office Word", "Microsoft Office Excel", "메모장"})
        Me.comTab6.Location = New System.Drawing.Point(181, 249)
        Me.comTab6.Name = "comTab6"
        Me.comTab6.Size = New System.Drawing.Size(235, 20)
        Me.comTab6.TabIndex = 60
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(68, 253)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(106, 20)
        Me.Label34.TabIndex = 59
        Me.Label34.Text = "HTML 편집기(&H):"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(67, 209)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(363, 32)
        Me.Label33.TabIndex = 58
        Me.Label33.Text = "Internet Explorer에서 HTML 파일을 편집하는 데 사용할 프로그램을 선택하세요."
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(19, 209)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 57
        Me.PictureBox9.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(13, 184)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(67, 12)
        Me.Label32.TabIndex = 56
        Me.Label32.Text = "HTML 편집"
        '
        'btnTab6Etc
        '
        Me.btnTab6Etc.Enabled = False
        Me.btnTab6Etc.Location = New System.Drawing.Point(312, 129)
        Me.btnTab6Etc.Name = "btnTab6Etc"
        Me.btnTab6Etc.Size = New System.Drawing.Size(118, 23)
        Me.btnTab6Etc.TabIndex = 55
        Me.btnTab6Etc.Text = "추가 기능 관리(&M)"
        Me.btnTab6Etc.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(67, 129)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(226, 32)
        Me.Label31.TabIndex = 54
        Me.Label31.Text = "시스템에 설치된 브라우저 추가 기능을 사용하거나 사용하지 않습니다."
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(19, 129)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 53
        Me.PictureBox8.TabStop = False
        '
        'chkTab6
        '
        Me.chkTab6.AutoSize = True
        Me.chkTab6.Checked = True
        Me.chkTab6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTab6.Location = New System.Drawing.Point(69, 72)
        Me.chkTab6.Name = "chkTab6"
        Me.chkTab6.Size = New System.Drawing.Size(361, 16)
        Me.chkTab6.TabIndex = 52
        Me.chkTab6.Text = "Internet Explorer가 기본 웹 브라우저가 아닌 경우 알립니다.(&I)"
        Me.chkTab6.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(17, 105)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(85, 12)
        Me.Label30.TabIndex = 51
        Me.Label30.Text = "추가 기능 관리"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(13, 16)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(97, 12)
        Me.Label29.TabIndex = 49
        Me.Label29.Text = "기본 웹 브라우저"
        '
        'btnTab6Basic
        '
        Me.btnTab6Basic.Enabled = False
        Me.btnTab6Basic.Location = New System.Drawing.Point(312, 37)
        Me.btnTab6Basic.Name = "btnTab6Basic"
        Me.btnTab6Basic.Size = New System.Drawing.Size(118, 23)
        Me.btnTab6Basic.TabIndex = 48
        Me.btnTab6Basic.Text = "기본값으로(&D)"
        Me.btnTab6Basic.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(67, 37)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(239, 32)
        Me.Label28.TabIndex = 47
        Me.Label28.Text = "Internet Explorer가 기본 웹 브라우저입니다."
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(19, 37)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 46
        Me.PictureBox7.TabStop = False
        '
        'ShapeContainer5
        '
        Me.ShapeContainer5.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer5.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer5.Name = "ShapeContainer5"
        Me.ShapeContainer5.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape19, Me.LineShape18, Me.LineShape17, Me.LineShape16})
        Me.ShapeContainer5.Size = New System.Drawing.Size(451, 453)
        Me.ShapeContainer5.TabIndex = 50
        Me.ShapeContainer5.TabStop = False
        '
        'LineShape19
        '
        Me.LineShape19.Name = "LineShape19"
        Me.LineShape19.X1 = 130
        Me.LineShape19.X2 = 430
        Me.LineShape19.Y1 = 301
        Me.LineShape19.Y2 = 301
        '
        'LineShape18
        '
        Me.LineShape18.Name = "LineShape18"
        Me.LineShape18.X1 = 90
        Me.LineShape18.X2 = 430
        Me.LineShape18.Y1 = 190
        Me.LineShape18.Y2 = 190
        '
        'LineShape17
        '
        Me.LineShape17.Name = "LineShape17"
        Me.LineShape17.X1 = 120
        Me.LineShape17.X2 = 430
        Me.LineShape17.Y1 = 110
        Me.LineShape17.Y2 = 110
        '
        'LineShape16
        '
        Me.LineShape16.Name = "LineShape16"
        Me.LineShape16.X1 = 140
        Me.LineShape16.X2 = 430
        Me.LineShape16.Y1 = 21
        Me.LineShape16.Y2 = 21
        '
        'tP7
        '
        Me.tP7.Controls.Add(Me.Label41)
        Me.tP7.Controls.Add(Me.btnTab7Reset)
        Me.tP7.Controls.Add(Me.Label40)
        Me.tP7.Controls.Add(Me.Label39)
        Me.tP7.Controls.Add(Me.btnTab7Reset2)
        Me.tP7.Controls.Add(Me.Label38)
        Me.tP7.Controls.Add(Me.Label37)
        Me.tP7.Controls.Add(Me.panStep8List)
        Me.tP7.Controls.Add(Me.ShapeContainer6)
        Me.tP7.Location = New System.Drawing.Point(4, 21)
        Me.tP7.Name = "tP7"
        Me.tP7.Size = New System.Drawing.Size(451, 453)
        Me.tP7.TabIndex = 6
        Me.tP7.Text = "고급"
        Me.tP7.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(22, 393)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(409, 31)
        Me.Label41.TabIndex = 57
        Me.Label41.Text = "브라우저가 사용 불가능한 상태에 있을 때에만 이 기능을 사용해야 합니다."
        '
        'btnTab7Reset
        '
        Me.btnTab7Reset.Enabled = False
        Me.btnTab7Reset.Location = New System.Drawing.Point(316, 351)
        Me.btnTab7Reset.Name = "btnTab7Reset"
        Me.btnTab7Reset.Size = New System.Drawing.Size(114, 23)
        Me.btnTab7Reset.TabIndex = 56
        Me.btnTab7Reset.Text = "원래대로(&S)..."
        Me.btnTab7Reset.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(22, 351)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(288, 31)
        Me.Label40.TabIndex = 55
        Me.Label40.Text = "Internet Explorer의 설정을 기본 상태대로 다시 설정합니다."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(13, 325)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(181, 12)
        Me.Label39.TabIndex = 54
        Me.Label39.Text = "Internet Explorer 기본 설정 복원"
        '
        'btnTab7Reset2
        '
        Me.btnTab7Reset2.Location = New System.Drawing.Point(282, 282)
        Me.btnTab7Reset2.Name = "btnTab7Reset2"
        Me.btnTab7Reset2.Size = New System.Drawing.Size(148, 23)
        Me.btnTab7Reset2.TabIndex = 53
        Me.btnTab7Reset2.Text = "고급 설정 복원(&R)"
        Me.btnTab7Reset2.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(20, 287)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(215, 12)
        Me.Label38.TabIndex = 52
        Me.Label38.Text = "* 컴퓨터를 다시 시작해야 적용 됩니다."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(13, 16)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(29, 12)
        Me.Label37.TabIndex = 50
        Me.Label37.Text = "설정"
        '
        'panStep8List
        '
        Me.panStep8List.AutoScroll = True
        Me.panStep8List.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panStep8List.Location = New System.Drawing.Point(20, 34)
        Me.panStep8List.Name = "panStep8List"
        Me.panStep8List.Size = New System.Drawing.Size(410, 237)
        Me.panStep8List.TabIndex = 47
        '
        'ShapeContainer6
        '
        Me.ShapeContainer6.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer6.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer6.Name = "ShapeContainer6"
        Me.ShapeContainer6.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape21, Me.LineShape20})
        Me.ShapeContainer6.Size = New System.Drawing.Size(451, 453)
        Me.ShapeContainer6.TabIndex = 51
        Me.ShapeContainer6.TabStop = False
        '
        'LineShape21
        '
        Me.LineShape21.Name = "LineShape21"
        Me.LineShape21.X1 = 200
        Me.LineShape21.X2 = 430
        Me.LineShape21.Y1 = 329
        Me.LineShape21.Y2 = 329
        '
        'LineShape20
        '
        Me.LineShape20.Name = "LineShape20"
        Me.LineShape20.X1 = 60
        Me.LineShape20.X2 = 430
        Me.LineShape20.Y1 = 21
        Me.LineShape20.Y2 = 21
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(236, 497)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(317, 497)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(398, 497)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 3
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(485, 531)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "인터넷 옵션"
        Me.tabMain.ResumeLayout(False)
        Me.tP1.ResumeLayout(False)
        Me.tP1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tP2.ResumeLayout(False)
        Me.tP2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.panStep1D.ResumeLayout(False)
        Me.panStep1D.PerformLayout()
        CType(Me.tBarStep1D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep1C.ResumeLayout(False)
        Me.panStep1C.PerformLayout()
        CType(Me.tBarStep1C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep1B.ResumeLayout(False)
        Me.panStep1B.PerformLayout()
        CType(Me.tBarStep1B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep1A.ResumeLayout(False)
        Me.panStep1A.PerformLayout()
        CType(Me.tBarStep1A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStep1Icon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tP3.ResumeLayout(False)
        Me.tP3.PerformLayout()
        CType(Me.tbarStep4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tP4.ResumeLayout(False)
        Me.tP4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tP5.ResumeLayout(False)
        Me.tP5.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tP6.ResumeLayout(False)
        Me.tP6.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tP7.ResumeLayout(False)
        Me.tP7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
