<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProp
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
    '수정하려면 Windows Form 디자이너를 사용하여 수정하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("서버", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewGroup2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("사용자", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("가상 하드 디스크", 0)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"C:\Users\Public\Documents\Hyper-V\Virtual Hard Disks"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte)))
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("가상 컴퓨터", 1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"C:\ProgramData\Microsoft\Windows\Hyper-V"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte)))
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("NUMA 스패닝", 2)
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"NUMA 스패닝 허용"}, -1, System.Drawing.Color.DarkGray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte)))
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("키보드", 3)
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"전체 화면으로 실행할 때만 가상 컴퓨터에서 사용"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!))
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("마우스 릴리스 키", 4)
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"Ctrl+Alt+왼쪽 화살표"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!))
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("사용자 자격 증명", 5)
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"기본 자격 증명 허용"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!))
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("저장한 자격 증명 삭제", 6)
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"저장된 자격 증명 없음"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!))
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("확인란 원래대로 설정", 7)
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"확인란 원래대로 설정"}, -1, System.Drawing.Color.Gray, System.Drawing.Color.Empty, New System.Drawing.Font("굴림", 8.0!))
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProp))
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvLeft = New System.Windows.Forms.ListView()
        Me.panMain = New System.Windows.Forms.Panel()
        Me.panP8 = New System.Windows.Forms.Panel()
        Me.btnP8Reset = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.panP7 = New System.Windows.Forms.Panel()
        Me.btnP7Del = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.panP6 = New System.Windows.Forms.Panel()
        Me.chkP6 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.panP5 = New System.Windows.Forms.Panel()
        Me.comP5 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.panP4 = New System.Windows.Forms.Panel()
        Me.rdoP4C = New System.Windows.Forms.RadioButton()
        Me.rdoP4B = New System.Windows.Forms.RadioButton()
        Me.rdoP4A = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.panP3 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkP3 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panP2 = New System.Windows.Forms.Panel()
        Me.btnP2Dir = New System.Windows.Forms.Button()
        Me.txtP2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.panP1 = New System.Windows.Forms.Panel()
        Me.btnP1Dir = New System.Windows.Forms.Button()
        Me.txtP1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.panM = New System.Windows.Forms.Panel()
        Me.lblM = New System.Windows.Forms.Label()
        Me.picM = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.panMain.SuspendLayout()
        Me.panP8.SuspendLayout()
        Me.panP7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panP6.SuspendLayout()
        Me.panP5.SuspendLayout()
        Me.panP4.SuspendLayout()
        Me.panP3.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panP2.SuspendLayout()
        Me.panP1.SuspendLayout()
        Me.panM.SuspendLayout()
        CType(Me.picM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "hset01.png")
        Me.imgList.Images.SetKeyName(1, "hset02.png")
        Me.imgList.Images.SetKeyName(2, "hset03.png")
        Me.imgList.Images.SetKeyName(3, "hset04.png")
        Me.imgList.Images.SetKeyName(4, "hset05.png")
        Me.imgList.Images.SetKeyName(5, "hset06.png")
        Me.imgList.Images.SetKeyName(6, "hset07.png")
        Me.imgList.Images.SetKeyName(7, "hset08.png")
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 250
        '
        'lvLeft
        '
        Me.lvLeft.AutoArrange = False
        Me.lvLeft.BackColor = System.Drawing.Color.White
        Me.lvLeft.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvLeft.FullRowSelect = True
        ListViewGroup1.Header = "서버"
        ListViewGroup1.Name = "colServer"
        ListViewGroup2.Header = "사용자"
        ListViewGroup2.Name = "colUser"
        Me.lvLeft.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1, ListViewGroup2})
        Me.lvLeft.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        ListViewItem1.Group = ListViewGroup1
        ListViewItem11.Group = ListViewGroup1
        ListViewItem2.Group = ListViewGroup1
        ListViewItem12.Group = ListViewGroup1
        ListViewItem3.Group = ListViewGroup1
        ListViewItem13.Group = ListViewGroup1
        ListViewItem5.Group = ListViewGroup2
        ListViewItem15.Group = ListViewGroup2
        ListViewItem6.Group = ListViewGroup2
        ListViewItem16.Group = ListViewGroup2
        ListViewItem7.Group = ListViewGroup2
        ListViewItem17.Group = ListViewGroup2
        ListViewItem8.Group = ListViewGroup2
        ListViewItem18.Group = ListViewGroup2
        ListViewItem9.Group = ListViewGroup2
        ListViewItem20.Group = ListViewGroup2
        Me.lvLeft.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem11, ListViewItem2, ListViewItem12, ListViewItem3, ListViewItem13, ListViewItem5, ListViewItem15, ListViewItem6, ListViewItem16, ListViewItem7, ListViewItem17, ListViewItem8, ListViewItem18, ListViewItem9, ListViewItem20})
        Me.lvLeft.Location = New System.Drawing.Point(12, 12)
        Me.lvLeft.Name = "lvLeft"
        Me.lvLeft.Size = New System.Drawing.Size(254, 458)
        Me.lvLeft.SmallImageList = Me.imgList
        Me.lvLeft.TabIndex = 0
        Me.lvLeft.UseCompatibleStateImageBehavior = False
        Me.lvLeft.View = System.Windows.Forms.View.Details
        '
        'panMain
        '
        Me.panMain.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panMain.Controls.Add(Me.panP8)
        Me.panMain.Controls.Add(Me.panP7)
        Me.panMain.Controls.Add(Me.panP6)
        Me.panMain.Controls.Add(Me.panP5)
        Me.panMain.Controls.Add(Me.panP4)
        Me.panMain.Controls.Add(Me.panP3)
        Me.panMain.Controls.Add(Me.panP2)
        Me.panMain.Controls.Add(Me.panP1)
        Me.panMain.Controls.Add(Me.panM)
        Me.panMain.Location = New System.Drawing.Point(272, 12)
        Me.panMain.Name = "panMain"
        Me.panMain.Size = New System.Drawing.Size(514, 458)
        Me.panMain.TabIndex = 1
        '
        'panP8
        '
        Me.panP8.Controls.Add(Me.btnP8Reset)
        Me.panP8.Controls.Add(Me.Label12)
        Me.panP8.Location = New System.Drawing.Point(4, 73)
        Me.panP8.Name = "panP8"
        Me.panP8.Size = New System.Drawing.Size(503, 308)
        Me.panP8.TabIndex = 8
        Me.panP8.Visible = False
        '
        'btnP8Reset
        '
        Me.btnP8Reset.Enabled = False
        Me.btnP8Reset.Location = New System.Drawing.Point(13, 57)
        Me.btnP8Reset.Name = "btnP8Reset"
        Me.btnP8Reset.Size = New System.Drawing.Size(89, 23)
        Me.btnP8Reset.TabIndex = 6
        Me.btnP8Reset.Text = "원래대로(&R)"
        Me.btnP8Reset.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(11, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(478, 47)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "선택한 경우 페이지 및 메시지를 숨기는 모든 확인란을 선택 취소할 수 있습니다. 이 작업을 수행하면 확인란을 선택하여 숨긴 Hyper-V 확인 메시지 및" & _
            " 마법사 페이지가 복원됩니다."
        '
        'panP7
        '
        Me.panP7.Controls.Add(Me.btnP7Del)
        Me.panP7.Controls.Add(Me.PictureBox2)
        Me.panP7.Controls.Add(Me.Label8)
        Me.panP7.Controls.Add(Me.Label10)
        Me.panP7.Location = New System.Drawing.Point(229, 424)
        Me.panP7.Name = "panP7"
        Me.panP7.Size = New System.Drawing.Size(41, 29)
        Me.panP7.TabIndex = 7
        Me.panP7.Visible = False
        '
        'btnP7Del
        '
        Me.btnP7Del.Enabled = False
        Me.btnP7Del.Location = New System.Drawing.Point(14, 27)
        Me.btnP7Del.Name = "btnP7Del"
        Me.btnP7Del.Size = New System.Drawing.Size(75, 23)
        Me.btnP7Del.TabIndex = 6
        Me.btnP7Del.Text = "삭제(&D)"
        Me.btnP7Del.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(12, 65)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(34, 68)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(412, 16)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "이 컴퓨터에 저장된 자격 증명이 없습니다."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(478, 17)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "실행 중인 가상 컴퓨터에 연결하는 데 사용한 자격 증명을 삭제합니다."
        '
        'panP6
        '
        Me.panP6.Controls.Add(Me.chkP6)
        Me.panP6.Controls.Add(Me.Label9)
        Me.panP6.Location = New System.Drawing.Point(200, 430)
        Me.panP6.Name = "panP6"
        Me.panP6.Size = New System.Drawing.Size(23, 23)
        Me.panP6.TabIndex = 6
        Me.panP6.Visible = False
        '
        'chkP6
        '
        Me.chkP6.AutoSize = True
        Me.chkP6.Checked = True
        Me.chkP6.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP6.Location = New System.Drawing.Point(13, 54)
        Me.chkP6.Name = "chkP6"
        Me.chkP6.Size = New System.Drawing.Size(288, 16)
        Me.chkP6.TabIndex = 3
        Me.chkP6.Text = "자동으로 기본 자격 증명 사용(프롬프트 없음)(&U)"
        Me.chkP6.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(11, 7)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(478, 44)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "가상 컴퓨터 연결과 함께 기본 자격 증명을 자동으로 사용하여 실행 중인 가상 컴퓨터에 연결할지 여부를 지정하십시오. 기본 자격 증명은 현재 Windows " & _
            "세션에 로그온하는 데 사용한 자격 증명입니다."
        '
        'panP5
        '
        Me.panP5.Controls.Add(Me.comP5)
        Me.panP5.Controls.Add(Me.Label7)
        Me.panP5.Controls.Add(Me.Label5)
        Me.panP5.Location = New System.Drawing.Point(156, 427)
        Me.panP5.Name = "panP5"
        Me.panP5.Size = New System.Drawing.Size(38, 21)
        Me.panP5.TabIndex = 5
        Me.panP5.Visible = False
        '
        'comP5
        '
        Me.comP5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP5.FormattingEnabled = True
        Me.comP5.Items.AddRange(New Object() {"Ctrl+Alt+왼쪽 화살표", "Ctrl+Alt+오른쪽 화살표", "Ctrl+Alt+스페이스바", "Ctrl+Alt+Shift"})
        Me.comP5.Location = New System.Drawing.Point(36, 71)
        Me.comP5.Name = "comP5"
        Me.comP5.Size = New System.Drawing.Size(371, 20)
        Me.comP5.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(11, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 12)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "릴리스 키(&R)"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(478, 32)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "가상 컴퓨터 드라이버가 설치되지 않았을 때 마우스를 해제하는 데 사용할 키 조합을 지정하십시오. 이 키 조합은 가상 컴퓨터 연결에 사용됩니다."
        '
        'panP4
        '
        Me.panP4.Controls.Add(Me.rdoP4C)
        Me.panP4.Controls.Add(Me.rdoP4B)
        Me.panP4.Controls.Add(Me.rdoP4A)
        Me.panP4.Controls.Add(Me.Label6)
        Me.panP4.Location = New System.Drawing.Point(120, 428)
        Me.panP4.Name = "panP4"
        Me.panP4.Size = New System.Drawing.Size(30, 21)
        Me.panP4.TabIndex = 4
        Me.panP4.Visible = False
        '
        'rdoP4C
        '
        Me.rdoP4C.AutoSize = True
        Me.rdoP4C.Checked = True
        Me.rdoP4C.Location = New System.Drawing.Point(31, 73)
        Me.rdoP4C.Name = "rdoP4C"
        Me.rdoP4C.Size = New System.Drawing.Size(312, 16)
        Me.rdoP4C.TabIndex = 8
        Me.rdoP4C.TabStop = True
        Me.rdoP4C.Text = "전체 화면으로 실행할 때만 가상 컴퓨터에서 사용 (&M)"
        Me.rdoP4C.UseVisualStyleBackColor = True
        '
        'rdoP4B
        '
        Me.rdoP4B.AutoSize = True
        Me.rdoP4B.Location = New System.Drawing.Point(31, 51)
        Me.rdoP4B.Name = "rdoP4B"
        Me.rdoP4B.Size = New System.Drawing.Size(157, 16)
        Me.rdoP4B.TabIndex = 7
        Me.rdoP4B.Text = "가상 컴퓨터에서 사용(&V)"
        Me.rdoP4B.UseVisualStyleBackColor = True
        '
        'rdoP4A
        '
        Me.rdoP4A.AutoSize = True
        Me.rdoP4A.Location = New System.Drawing.Point(30, 29)
        Me.rdoP4A.Name = "rdoP4A"
        Me.rdoP4A.Size = New System.Drawing.Size(169, 16)
        Me.rdoP4A.TabIndex = 6
        Me.rdoP4A.Text = "물리적 컴퓨터에서 사용(&P)"
        Me.rdoP4A.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(11, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(478, 16)
        Me.Label6.TabIndex = 2
        Me.Label6.Text = "가상 컴퓨터 연결을 실행할 때 사용할 Windows 키 조합(예:Alt + Tab)을 선택하십시오."
        '
        'panP3
        '
        Me.panP3.Controls.Add(Me.PictureBox1)
        Me.panP3.Controls.Add(Me.Label4)
        Me.panP3.Controls.Add(Me.chkP3)
        Me.panP3.Controls.Add(Me.Label3)
        Me.panP3.Location = New System.Drawing.Point(76, 429)
        Me.panP3.Name = "panP3"
        Me.panP3.Size = New System.Drawing.Size(30, 20)
        Me.panP3.TabIndex = 3
        Me.panP3.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(14, 93)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(36, 93)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(464, 53)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "NUMA 노드를 스패인하면 동시에 실행할 수 있는 가상 컴퓨터 수가 더 많아집니다. 또한 단일 NUMA 노드에 사용할 수 있는 메모리보다 많은 메모리를 가상" & _
            " 컴퓨터에 제공할 수도 있습니다. 단, 이 설정을 사용하는 경우 전체 성능은 저하될 수 있습니다."
        '
        'chkP3
        '
        Me.chkP3.AutoSize = True
        Me.chkP3.Checked = True
        Me.chkP3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP3.Location = New System.Drawing.Point(13, 54)
        Me.chkP3.Name = "chkP3"
        Me.chkP3.Size = New System.Drawing.Size(290, 16)
        Me.chkP3.TabIndex = 3
        Me.chkP3.Text = "NUMA 노드를 스패닝하도록 가상 컴퓨터 허용(&A)"
        Me.chkP3.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(11, 7)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(478, 44)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "가상 컴퓨터에 NUMA(Non-Uniform Memory Architecture) 노드 스패닝을 허용하도록 Hyper-V를 구성할 수 있습니다. 이렇게 구성하면 물리적" & _
            " 컴퓨터에 NUMA 노드가 있는 경우 가상 컴퓨터에 추가 컴퓨팅 리소스를 제공할 수 있습니다."
        '
        'panP2
        '
        Me.panP2.Controls.Add(Me.btnP2Dir)
        Me.panP2.Controls.Add(Me.txtP2)
        Me.panP2.Controls.Add(Me.Label2)
        Me.panP2.Location = New System.Drawing.Point(40, 423)
        Me.panP2.Name = "panP2"
        Me.panP2.Size = New System.Drawing.Size(30, 28)
        Me.panP2.TabIndex = 2
        Me.panP2.Visible = False
        '
        'btnP2Dir
        '
        Me.btnP2Dir.Enabled = False
        Me.btnP2Dir.Location = New System.Drawing.Point(384, 49)
        Me.btnP2Dir.Name = "btnP2Dir"
        Me.btnP2Dir.Size = New System.Drawing.Size(105, 23)
        Me.btnP2Dir.TabIndex = 4
        Me.btnP2Dir.Text = "찾아보기(&B)..."
        Me.btnP2Dir.UseVisualStyleBackColor = True
        '
        'txtP2
        '
        Me.txtP2.Location = New System.Drawing.Point(13, 22)
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(476, 21)
        Me.txtP2.TabIndex = 3
        Me.txtP2.Text = "C:\ProgramData\Microsoft\Windows\Hyper-V"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(347, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "가상 컴퓨터 구성 파일을 저장할 기본 폴더를 지정하십시오.(&S)."
        '
        'panP1
        '
        Me.panP1.Controls.Add(Me.btnP1Dir)
        Me.panP1.Controls.Add(Me.txtP1)
        Me.panP1.Controls.Add(Me.Label1)
        Me.panP1.Location = New System.Drawing.Point(11, 429)
        Me.panP1.Name = "panP1"
        Me.panP1.Size = New System.Drawing.Size(23, 22)
        Me.panP1.TabIndex = 1
        Me.panP1.Visible = False
        '
        'btnP1Dir
        '
        Me.btnP1Dir.Enabled = False
        Me.btnP1Dir.Location = New System.Drawing.Point(384, 49)
        Me.btnP1Dir.Name = "btnP1Dir"
        Me.btnP1Dir.Size = New System.Drawing.Size(105, 23)
        Me.btnP1Dir.TabIndex = 4
        Me.btnP1Dir.Text = "찾아보기(&B)..."
        Me.btnP1Dir.UseVisualStyleBackColor = True
        '
        'txtP1
        '
        Me.txtP1.Location = New System.Drawing.Point(13, 22)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(476, 21)
        Me.txtP1.TabIndex = 3
        Me.txtP1.Text = "C:\Users\Public\Documents\Hyper-V\Virtual Hard Disks"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "가상 하드 디스크 파일을 저장할 기본 폴더를 지정하십시오.(&S)."
        '
        'panM
        '
        Me.panM.Controls.Add(Me.lblM)
        Me.panM.Controls.Add(Me.picM)
        Me.panM.Controls.Add(Me.ShapeContainer1)
        Me.panM.Location = New System.Drawing.Point(4, 4)
        Me.panM.Name = "panM"
        Me.panM.Size = New System.Drawing.Size(503, 33)
        Me.panM.TabIndex = 0
        '
        'lblM
        '
        Me.lblM.AutoSize = True
        Me.lblM.Location = New System.Drawing.Point(29, 13)
        Me.lblM.Name = "lblM"
        Me.lblM.Size = New System.Drawing.Size(97, 12)
        Me.lblM.TabIndex = 1
        Me.lblM.Text = "가상 하드 디스크"
        '
        'picM
        '
        Me.picM.Location = New System.Drawing.Point(7, 9)
        Me.picM.Name = "picM"
        Me.picM.Size = New System.Drawing.Size(16, 16)
        Me.picM.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picM.TabIndex = 0
        Me.picM.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(503, 33)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 116
        Me.LineShape1.X2 = 488
        Me.LineShape1.Y1 = 17
        Me.LineShape1.Y2 = 17
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(486, 480)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(96, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "확인(&O)"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(588, 480)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "취소(&C)"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(690, 480)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(96, 23)
        Me.btnApply.TabIndex = 4
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'frmProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 513)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.panMain)
        Me.Controls.Add(Me.lvLeft)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hyper-V 설정"
        Me.panMain.ResumeLayout(False)
        Me.panP8.ResumeLayout(False)
        Me.panP7.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panP6.ResumeLayout(False)
        Me.panP6.PerformLayout()
        Me.panP5.ResumeLayout(False)
        Me.panP5.PerformLayout()
        Me.panP4.ResumeLayout(False)
        Me.panP4.PerformLayout()
        Me.panP3.ResumeLayout(False)
        Me.panP3.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panP2.ResumeLayout(False)
        Me.panP2.PerformLayout()
        Me.panP1.ResumeLayout(False)
        Me.panP1.PerformLayout()
        Me.panM.ResumeLayout(False)
        Me.panM.PerformLayout()
        CType(Me.picM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLeft As System.Windows.Forms.ListView
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Friend WithEvents panM As System.Windows.Forms.Panel
    Friend WithEvents lblM As System.Windows.Forms.Label
    Friend WithEvents picM As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents panP1 As System.Windows.Forms.Panel
    Friend WithEvents btnP1Dir As System.Windows.Forms.Button
    Friend WithEvents txtP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents panP2 As System.Windows.Forms.Panel
    Friend WithEvents btnP2Dir As System.Windows.Forms.Button
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents panP3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents chkP3 As System.Windows.Forms.CheckBox
    Friend WithEvents panP4 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rdoP4C As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP4B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP4A As System.Windows.Forms.RadioButton
    Friend WithEvents panP5 As System.Windows.Forms.Panel
    Friend WithEvents comP5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents panP7 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents panP6 As System.Windows.Forms.Panel
    Friend WithEvents chkP6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents panP8 As System.Windows.Forms.Panel
    Friend WithEvents btnP8Reset As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnP7Del As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
End Class
