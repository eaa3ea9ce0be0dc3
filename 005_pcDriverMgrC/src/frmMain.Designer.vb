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

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HL-DT-ST DVDRAM GH22NS50", 1, 1)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DVD/CD-ROM 드라이브", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode1})
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ATA Channel 0", 2, 2)
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ATA Channel 0", 2, 2)
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ATA Channel 1", 2, 2)
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ATA Channel 1", 2, 2)
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("표준 이중 채널 PCI IDE 컨트롤러", 2, 2)
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("표준 이중 채널 PCI IDE 컨트롤러", 2, 2)
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IDE ATA/ATAPI 컨트롤러", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode3, TreeNode4, TreeNode5, TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Intel® 82567V-2 Gigabit Network Connection", 3, 3)
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("네트워크 어댑터", 3, 3, New System.Windows.Forms.TreeNode() {TreeNode10})
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ST35000418AS", 4, 4)
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("디스크 드라이브", 4, 4, New System.Windows.Forms.TreeNode() {TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("NVIDIA GeForce 9500 GT", 5, 5)
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("디스플레이 어댑터", 5, 5, New System.Windows.Forms.TreeNode() {TreeNode14})
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PS/2 호환 마우스", 6, 6)
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("마우스 및 기타 포인팅 장치", 6, 6, New System.Windows.Forms.TreeNode() {TreeNode16})
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("일반 PnP 모니터", 7, 7)
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("모니터", 7, 7, New System.Windows.Forms.TreeNode() {TreeNode18})
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard Enhanced PCI to USB Host Controller", 8, 8)
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard OpenHCD USB Host Controller", 8, 8)
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard OpenHCD USB Host Controller", 8, 8)
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard OpenHCD USB Host Controller", 8, 8)
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Standard OpenHCD USB Host Controller", 8, 8)
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("USB Root Hub", 8, 8)
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("USB Root Hub", 8, 8)
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("USB Root Hub", 8, 8)
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("USB Root Hub", 8, 8)
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("USB Root Hub", 8, 8)
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("범용 직렬 버스 컨트롤러", 8, 8, New System.Windows.Forms.TreeNode() {TreeNode20, TreeNode21, TreeNode22, TreeNode23, TreeNode24, TreeNode25, TreeNode26, TreeNode27, TreeNode28, TreeNode29})
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Realtek High Definition Audio", 9, 9)
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("사운드, 비디오 및 게임 컨트롤러", 9, 9, New System.Windows.Forms.TreeNode() {TreeNode31})
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ACPI 고정된 기능 단추", 10, 10)
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ACPI 열 영역", 10, 10)
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PCI 버스", 10, 10)
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PCI 표준 PCI-to-PCI 브리지", 10, 10)
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("PCI 표준 호스트 CPU 브리지", 10, 10)
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("수치 데이터 프로세서", 10, 10)
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("시스템 스피커", 10, 10)
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("시스템 타이머", 10, 10)
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("시스템 CMOS/실시간 클럭", 10, 10)
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("직접 메모리 액세스(DMA) 컨트롤러", 10, 10)
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("콘솔용 전체 화면 비디오 드라이버", 10, 10)
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("터미널 서버 장치 리디렉터", 10, 10)
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("프로그램 가능 인터럽드 컨르롤러", 10, 10)
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("플러그 앤 플레이 소프트웨어 장치 계수기", 10, 10)
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ACPI 절전 모드 단추", 10, 10)
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("High precision 이벤트 타이머", 10, 10)
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ISAPNP 데이터 읽기 포트", 10, 10)
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Microsoft 시스템 관리 BIOS 드라이버", 10, 10)
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Microsoft ACPI-Compliant System", 10, 10)
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Microsoft UAA Bus Driver for High Definition Audio", 10, 10)
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("시스템 장치", 10, 10, New System.Windows.Forms.TreeNode() {TreeNode33, TreeNode34, TreeNode35, TreeNode36, TreeNode37, TreeNode38, TreeNode39, TreeNode40, TreeNode41, TreeNode42, TreeNode43, TreeNode44, TreeNode45, TreeNode46, TreeNode47, TreeNode48, TreeNode49, TreeNode50, TreeNode51, TreeNode52})
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ACPI 다중 프로세서 PC", 11, 11)
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("컴퓨터", 11, 11, New System.Windows.Forms.TreeNode() {TreeNode54})
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("표준 PS/2 키보드", 12, 12)
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("키보드", 12, 12, New System.Windows.Forms.TreeNode() {TreeNode56})
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("통신 포트 (COM1)", 13, 13)
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("프린터 포트 (LPT1)", 13, 13)
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("포트 (COM 및 LPT)", 13, 13, New System.Windows.Forms.TreeNode() {TreeNode58, TreeNode59})
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Intel® Core(TM)2 Duo CPU E7500@2.93GHz", 14, 14)
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Intel® Core(TM)2 Duo CPU E7500@2.93GHz", 14, 14)
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("프로세서", 14, 14, New System.Windows.Forms.TreeNode() {TreeNode61, TreeNode62})
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("표준 플로피 드라이브 컨트롤러", 15, 15)
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("플로피 드라이브 컨트롤러", 15, 15, New System.Windows.Forms.TreeNode() {TreeNode64})
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ICQATEST", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode2, TreeNode9, TreeNode11, TreeNode13, TreeNode15, TreeNode17, TreeNode19, TreeNode30, TreeNode32, TreeNode53, TreeNode55, TreeNode57, TreeNode60, TreeNode63, TreeNode65})
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionDel = New System.Windows.Forms.ToolStripMenuItem
        Me.toolActionDel = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionHard = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionHard2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionProp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuView5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuView6 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelp3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp4 = New System.Windows.Forms.ToolStripMenuItem
        Me.toolMain = New System.Windows.Forms.ToolStrip
        Me.tool1 = New System.Windows.Forms.ToolStripButton
        Me.cMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmenuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.ctoolDel = New System.Windows.Forms.ToolStripSeparator
        Me.cmenuHard = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.cmenuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.stateMain = New System.Windows.Forms.StatusStrip
        Me.tvList = New System.Windows.Forms.TreeView
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.imgList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.mnuMain.SuspendLayout()
        Me.toolMain.SuspendLayout()
        Me.cMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction, Me.mnuView, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(759, 24)
        Me.mnuMain.TabIndex = 33
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileOption, Me.ToolStripSeparator1, Me.mnuFileClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(58, 20)
        Me.mnuFile.Text = "파일(&F)"
        '
        'mnuFileOption
        '
        Me.mnuFileOption.Enabled = False
        Me.mnuFileOption.Name = "mnuFileOption"
        Me.mnuFileOption.Size = New System.Drawing.Size(130, 22)
        Me.mnuFileOption.Text = "옵션(&P)..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(127, 6)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(130, 22)
        Me.mnuFileClose.Text = "끝내기(&X)"
        '
        'mnuAction
        '
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionDel, Me.toolActionDel, Me.mnuActionHard, Me.mnuActionHard2, Me.ToolStripSeparator14, Me.mnuActionProp, Me.ToolStripSeparator15, Me.mnuActionHelp})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionDel
        '
        Me.mnuActionDel.Name = "mnuActionDel"
        Me.mnuActionDel.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionDel.Text = "제거(&U)"
        Me.mnuActionDel.Visible = False
        '
        'toolActionDel
        '
        Me.toolActionDel.Name = "toolActionDel"
        Me.toolActionDel.Size = New System.Drawing.Size(223, 6)
        Me.toolActionDel.Visible = False
        '
        'mnuActionHard
        '
        Me.mnuActionHard.Enabled = False
        Me.mnuActionHard.Name = "mnuActionHard"
        Me.mnuActionHard.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionHard.Text = "하드웨어 변경 사항 검색(&A)"
        '
        'mnuActionHard2
        '
        Me.mnuActionHard2.Enabled = False
        Me.mnuActionHard2.Name = "mnuActionHard2"
        Me.mnuActionHard2.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionHard2.Text = "레거시 하드웨어 추가(&L)"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionProp
        '
        Me.mnuActionProp.Name = "mnuActionProp"
        Me.mnuActionProp.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionProp.Text = "속성(&R)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionHelp
        '
        Me.mnuActionHelp.Enabled = False
        Me.mnuActionHelp.Name = "mnuActionHelp"
        Me.mnuActionHelp.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionHelp.Text = "도움말(&H)"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuView1, Me.mnuView2, Me.mnuView3, Me.mnuView4, Me.ToolStripSeparator2, Me.mnuView5, Me.ToolStripSeparator3, Me.mnuView6})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(59, 20)
        Me.mnuView.Text = "보기(&V)"
        '
        'mnuView1
        '
        Me.mnuView1.Checked = True
        Me.mnuView1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuView1.Enabled = False
        Me.mnuView1.Name = "mnuView1"
        Me.mnuView1.Size = New System.Drawing.Size(177, 22)
        Me.mnuView1.Text = "장치(종류별)(&E)"
        '
        'mnuView2
        '
        Me.mnuView2.Enabled = False
        Me.mnuView2.Name = "mnuView2"
        Me.mnuView2.Size = New System.Drawing.Size(177, 22)
        Me.mnuView2.Text = "장치(연결별)(&V)"
        '
        'mnuView3
        '
        Me.mnuView3.Enabled = False
        Me.mnuView3.Name = "mnuView3"
        Me.mnuView3.Size = New System.Drawing.Size(177, 22)
        Me.mnuView3.Text = "리소스(종류별)(&Y)"
        '
        'mnuView4
        '
        Me.mnuView4.Enabled = False
        Me.mnuView4.Name = "mnuView4"
        Me.mnuView4.Size = New System.Drawing.Size(177, 22)
        Me.mnuView4.Text = "리소스(연결별)(&N)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        'mnuView5
        '
        Me.mnuView5.Enabled = False
        Me.mnuView5.Name = "mnuView5"
        Me.mnuView5.Size = New System.Drawing.Size(177, 22)
        Me.mnuView5.Text = "숨김 장치 표시(&W)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(174, 6)
        '
        'mnuView6
        '
        Me.mnuView6.Enabled = False
        Me.mnuView6.Name = "mnuView6"
        Me.mnuView6.Size = New System.Drawing.Size(177, 22)
        Me.mnuView6.Text = "사용자 지정(&U)..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp1, Me.mnuHelp2, Me.ToolStripSeparator4, Me.mnuHelp3, Me.mnuHelp4})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(71, 20)
        Me.mnuHelp.Text = "도움말(&H)"
        '
        'mnuHelp1
        '
        Me.mnuHelp1.Enabled = False
        Me.mnuHelp1.Name = "mnuHelp1"
        Me.mnuHelp1.Size = New System.Drawing.Size(285, 22)
        Me.mnuHelp1.Text = "도움말 항목"
        '
        'mnuHelp2
        '
        Me.mnuHelp2.Enabled = False
        Me.mnuHelp2.Name = "mnuHelp2"
        Me.mnuHelp2.Size = New System.Drawing.Size(285, 22)
        Me.mnuHelp2.Text = "TechCenter 웹 사이트"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(282, 6)
        '
        'mnuHelp3
        '
        Me.mnuHelp3.Enabled = False
        Me.mnuHelp3.Name = "mnuHelp3"
        Me.mnuHelp3.Size = New System.Drawing.Size(285, 22)
        Me.mnuHelp3.Text = "Microsoft Management Console 정보"
        '
        'mnuHelp4
        '
        Me.mnuHelp4.Enabled = False
        Me.mnuHelp4.Name = "mnuHelp4"
        Me.mnuHelp4.Size = New System.Drawing.Size(285, 22)
        Me.mnuHelp4.Text = "디스크 관리 확장 기능 정보"
        '
        'toolMain
        '
        Me.toolMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool1})
        Me.toolMain.Location = New System.Drawing.Point(0, 24)
        Me.toolMain.Name = "toolMain"
        Me.toolMain.ShowItemToolTips = False
        Me.toolMain.Size = New System.Drawing.Size(759, 25)
        Me.toolMain.TabIndex = 35
        '
        'tool1
        '
        Me.tool1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tool1.Image = CType(resources.GetObject("tool1.Image"), System.Drawing.Image)
        Me.tool1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tool1.Name = "tool1"
        Me.tool1.Size = New System.Drawing.Size(23, 22)
        Me.tool1.Text = "ToolStripButton1"
        '
        'cMenu
        '
        Me.cMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmenuDel, Me.ctoolDel, Me.cmenuHard, Me.ToolStripSeparator6, Me.cmenuProp})
        Me.cMenu.Name = "cMenu"
        Me.cMenu.Size = New System.Drawing.Size(227, 82)
        '
        'cmenuDel
        '
        Me.cmenuDel.Name = "cmenuDel"
        Me.cmenuDel.Size = New System.Drawing.Size(226, 22)
        Me.cmenuDel.Text = "제거(&U)"
        Me.cmenuDel.Visible = False
        '
        'ctoolDel
        '
        Me.ctoolDel.Name = "ctoolDel"
        Me.ctoolDel.Size = New System.Drawing.Size(223, 6)
        Me.ctoolDel.Visible = False
        '
        'cmenuHard
        '
        Me.cmenuHard.Enabled = False
        Me.cmenuHard.Name = "cmenuHard"
        Me.cmenuHard.Size = New System.Drawing.Size(226, 22)
        Me.cmenuHard.Text = "하드웨어 변경 사항 검색(&A)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(223, 6)
        '
        'cmenuProp
        '
        Me.cmenuProp.Name = "cmenuProp"
        Me.cmenuProp.Size = New System.Drawing.Size(226, 22)
        Me.cmenuProp.Text = "속성(&P)"
        '
        'stateMain
        '
        Me.stateMain.Location = New System.Drawing.Point(0, 524)
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Size = New System.Drawing.Size(759, 22)
        Me.stateMain.TabIndex = 37
        '
        'tvList
        '
        Me.tvList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvList.ImageIndex = 0
        Me.tvList.ImageList = Me.imgList
        Me.tvList.Location = New System.Drawing.Point(0, 49)
        Me.tvList.Name = "tvList"
        TreeNode1.ImageIndex = 1
        TreeNode1.Name = "HL-DT-ST DVDRAM GH22NS50"
        TreeNode1.SelectedImageIndex = 1
        TreeNode1.Tag = "1-1"
        TreeNode1.Text = "HL-DT-ST DVDRAM GH22NS50"
        TreeNode2.ImageIndex = 1
        TreeNode2.Name = "1"
        TreeNode2.SelectedImageIndex = 1
        TreeNode2.Tag = "1"
        TreeNode2.Text = "DVD/CD-ROM 드라이브"
        TreeNode3.ImageIndex = 2
        TreeNode3.Name = "ATA Channel 0"
        TreeNode3.SelectedImageIndex = 2
        TreeNode3.Tag = "2-1"
        TreeNode3.Text = "ATA Channel 0"
        TreeNode4.ImageIndex = 2
        TreeNode4.Name = "ATA Channel 0"
        TreeNode4.SelectedImageIndex = 2
        TreeNode4.Tag = "2-2"
        TreeNode4.Text = "ATA Channel 0"
        TreeNode5.ImageIndex = 2
        TreeNode5.Name = "ATA Channel 1"
        TreeNode5.SelectedImageIndex = 2
        TreeNode5.Tag = "2-3"
        TreeNode5.Text = "ATA Channel 1"
        TreeNode6.ImageIndex = 2
        TreeNode6.Name = "ATA Channel 1"
        TreeNode6.SelectedImageIndex = 2
        TreeNode6.Tag = "2-4"
        TreeNode6.Text = "ATA Channel 1"
        TreeNode7.ImageIndex = 2
        TreeNode7.Name = "표준 이중 채널 PCI IDE 컨트롤러"
        TreeNode7.SelectedImageIndex = 2
        TreeNode7.Tag = "2-5"
        TreeNode7.Text = "표준 이중 채널 PCI IDE 컨트롤러"
        TreeNode8.ImageIndex = 2
        TreeNode8.Name = "표준 이중 채널 PCI IDE 컨트롤러"
        TreeNode8.SelectedImageIndex = 2
        TreeNode8.Tag = "2-6"
        TreeNode8.Text = "표준 이중 채널 PCI IDE 컨트롤러"
        TreeNode9.ImageIndex = 2
        TreeNode9.Name = "2"
        TreeNode9.SelectedImageIndex = 2
        TreeNode9.Tag = "2"
        TreeNode9.Text = "IDE ATA/ATAPI 컨트롤러"
        TreeNode10.ImageIndex = 3
        TreeNode10.Name = "Intel® 82567V-2 Gigabit Network Connection"
        TreeNode10.SelectedImageIndex = 3
        TreeNode10.Tag = "3-1"
        TreeNode10.Text = "Intel® 82567V-2 Gigabit Network Connection"
        TreeNode11.ImageIndex = 3
        TreeNode11.Name = "네트워크 어댑터"
        TreeNode11.SelectedImageIndex = 3
        TreeNode11.Tag = "3"
        TreeNode11.Text = "네트워크 어댑터"
        TreeNode12.ImageIndex = 4
        TreeNode12.Name = "ST35000418AS"
        TreeNode12.SelectedImageIndex = 4
        TreeNode12.Tag = "4-1"
        TreeNode12.Text = "ST35000418AS"
        TreeNode13.ImageIndex = 4
        TreeNode13.Name = "디스크 드라이브"
        TreeNode13.SelectedImageIndex = 4
        TreeNode13.Tag = "4"
        TreeNode13.Text = "디스크 드라이브"
        TreeNode14.ImageIndex = 5
        TreeNode14.Name = "NVIDIA GeForce 9500 GT"
        TreeNode14.SelectedImageIndex = 5
        TreeNode14.Tag = "5-1"
        TreeNode14.Text = "NVIDIA GeForce 9500 GT"
        TreeNode15.ImageIndex = 5
        TreeNode15.Name = "디스플레이 어댑터"
        TreeNode15.SelectedImageIndex = 5
        TreeNode15.Tag = "5"
        TreeNode15.Text = "디스플레이 어댑터"
        TreeNode16.ImageIndex = 6
        TreeNode16.Name = "PS/2 호환 마우스"
        TreeNode16.SelectedImageIndex = 6
        TreeNode16.Tag = "6-1"
        TreeNode16.Text = "PS/2 호환 마우스"
        TreeNode17.ImageIndex = 6
        TreeNode17.Name = "마우스 및 기타 포인팅 장치"
        TreeNode17.SelectedImageIndex = 6
        TreeNode17.Tag = "6"
        TreeNode17.Text = "마우스 및 기타 포인팅 장치"
        TreeNode18.ImageIndex = 7
        TreeNode18.Name = "일반 PnP 모니터"
        TreeNode18.SelectedImageIndex = 7
        TreeNode18.Tag = "7-1"
        TreeNode18.Text = "일반 PnP 모니터"
        TreeNode19.ImageIndex = 7
        TreeNode19.Name = "모니터"
        TreeNode19.SelectedImageIndex = 7
        TreeNode19.Tag = "7"
        TreeNode19.Text = "모니터"
        TreeNode20.ImageIndex = 8
        TreeNode20.Name = "Standard Enhanced PCI to USB Host Controller"
        TreeNode20.SelectedImageIndex = 8
        TreeNode20.Tag = "8-1"
        TreeNode20.Text = "Standard Enhanced PCI to USB Host Controller"
        TreeNode21.ImageIndex = 8
        TreeNode21.Name = "Standard OpenHCD USB Host Controller"
        TreeNode21.SelectedImageIndex = 8
        TreeNode21.Tag = "8-2"
        TreeNode21.Text = "Standard OpenHCD USB Host Controller"
        TreeNode22.ImageIndex = 8
        TreeNode22.Name = "Standard OpenHCD USB Host Controller"
        TreeNode22.SelectedImageIndex = 8
        TreeNode22.Tag = "8-3"
        TreeNode22.Text = "Standard OpenHCD USB Host Controller"
        TreeNode23.ImageIndex = 8
        TreeNode23.Name = "Standard OpenHCD USB Host Controller"
        TreeNode23.SelectedImageIndex = 8
        TreeNode23.Tag = "8-4"
        TreeNode23.Text = "Standard OpenHCD USB Host Controller"
        TreeNode24.ImageIndex = 8
        TreeNode24.Name = "Standard OpenHCD USB Host Controller"
        TreeNode24.SelectedImageIndex = 8
        TreeNode24.Tag = "8-5"
        TreeNode24.Text = "Standard OpenHCD USB Host Controller"
        TreeNode25.ImageIndex = 8
        TreeNode25.Name = "USB Root Hub"
        TreeNode25.SelectedImageIndex = 8
        TreeNode25.Tag = "8-6"
        TreeNode25.Text = "USB Root Hub"
        TreeNode26.ImageIndex = 8
        TreeNode26.Name = "USB Root Hub"
        TreeNode26.SelectedImageIndex = 8
        TreeNode26.Tag = "8-7"
        TreeNode26.Text = "USB Root Hub"
        TreeNode27.ImageIndex = 8
        TreeNode27.Name = "USB Root Hub"
        TreeNode27.SelectedImageIndex = 8
        TreeNode27.Tag = "8-8"
        TreeNode27.Text = "USB Root Hub"
        TreeNode28.ImageIndex = 8
        TreeNode28.Name = "USB Root Hub"
        TreeNode28.SelectedImageIndex = 8
        TreeNode28.Tag = "8-9"
        TreeNode28.Text = "USB Root Hub"
        TreeNode29.ImageIndex = 8
        TreeNode29.Name = "USB Root Hub"
        TreeNode29.SelectedImageIndex = 8
        TreeNode29.Tag = "8-10"
        TreeNode29.Text = "USB Root Hub"
        TreeNode30.ImageIndex = 8
        TreeNode30.Name = "범용 직렬 버스 컨트롤러"
        TreeNode30.SelectedImageIndex = 8
        TreeNode30.Tag = "8"
        TreeNode30.Text = "범용 직렬 버스 컨트롤러"
        TreeNode31.ImageIndex = 9
        TreeNode31.Name = "Realtek High Definition Audio"
        TreeNode31.SelectedImageIndex = 9
        TreeNode31.Tag = "9-1"
        TreeNode31.Text = "Realtek High Definition Audio"
        TreeNode32.ImageIndex = 9
        TreeNode32.Name = "사운드, 비디오 및 게임 컨트롤러"
        TreeNode32.SelectedImageIndex = 9
        TreeNode32.Tag = "9"
        TreeNode32.Text = "사운드, 비디오 및 게임 컨트롤러"
        TreeNode33.ImageIndex = 10
        TreeNode33.Name = "ACPI 고정된 기능 단추"
        TreeNode33.SelectedImageIndex = 10
        TreeNode33.Tag = "10-1"
        TreeNode33.Text = "ACPI 고정된 기능 단추"
        TreeNode34.ImageIndex = 10
        TreeNode34.Name = "ACPI 열 영역"
        TreeNode34.SelectedImageIndex = 10
        TreeNode34.Tag = "10-2"
        TreeNode34.Text = "ACPI 열 영역"
        TreeNode35.ImageIndex = 10
        TreeNode35.Name = "PCI 버스"
        TreeNode35.SelectedImageIndex = 10
        TreeNode35.Tag = "10-3"
        TreeNode35.Text = "PCI 버스"
        TreeNode36.ImageIndex = 10
        TreeNode36.Name = "PCI 표준 PCI-to-PCI 브리지"
        TreeNode36.SelectedImageIndex = 10
        TreeNode36.Tag = "10-4"
        TreeNode36.Text = "PCI 표준 PCI-to-PCI 브리지"
        TreeNode37.ImageIndex = 10
        TreeNode37.Name = "PCI 표준 호스트 CPU 브리지"
        TreeNode37.SelectedImageIndex = 10
        TreeNode37.Tag = "10-5"
        TreeNode37.Text = "PCI 표준 호스트 CPU 브리지"
        TreeNode38.ImageIndex = 10
        TreeNode38.Name = "수치 데이터 프로세서"
        TreeNode38.SelectedImageIndex = 10
        TreeNode38.Tag = "10-6"
        TreeNode38.Text = "수치 데이터 프로세서"
        TreeNode39.ImageIndex = 10
        TreeNode39.Name = "시스템 스피커"
        TreeNode39.SelectedImageIndex = 10
        TreeNode39.Tag = "10-7"
        TreeNode39.Text = "시스템 스피커"
        TreeNode40.ImageIndex = 10
        TreeNode40.Name = "시스템 타이머"
        TreeNode40.SelectedImageIndex = 10
        TreeNode40.Tag = "10-8"
        TreeNode40.Text = "시스템 타이머"
        TreeNode41.ImageIndex = 10
        TreeNode41.Name = "시스템 CMOS/실시간 클럭"
        TreeNode41.SelectedImageIndex = 10
        TreeNode41.Tag = "10-9"
        TreeNode41.Text = "시스템 CMOS/실시간 클럭"
        TreeNode42.ImageIndex = 10
        TreeNode42.Name = "직접 메모리 액세스(DMA) 컨트롤러"
        TreeNode42.SelectedImageIndex = 10
        TreeNode42.Tag = "10-10"
        TreeNode42.Text = "직접 메모리 액세스(DMA) 컨트롤러"
        TreeNode43.ImageIndex = 10
        TreeNode43.Name = "콘솔용 전체 화면 비디오 드라이버"
        TreeNode43.SelectedImageIndex = 10
        TreeNode43.Tag = "10-11"
        TreeNode43.Text = "콘솔용 전체 화면 비디오 드라이버"
        TreeNode44.ImageIndex = 10
        TreeNode44.Name = "터미널 서버 장치 리디렉터"
        TreeNode44.SelectedImageIndex = 10
        TreeNode44.Tag = "10-12"
        TreeNode44.Text = "터미널 서버 장치 리디렉터"
        TreeNode45.ImageIndex = 10
        TreeNode45.Name = "프로그램 가능 인터럽드 컨르롤러"
        TreeNode45.SelectedImageIndex = 10
        TreeNode45.Tag = "10-13"
        TreeNode45.Text = "프로그램 가능 인터럽드 컨르롤러"
        TreeNode46.ImageIndex = 10
        TreeNode46.Name = "플러그 앤 플레이 소프트웨어 장치 계수기"
        TreeNode46.SelectedImageIndex = 10
        TreeNode46.Tag = "10-14"
        TreeNode46.Text = "플러그 앤 플레이 소프트웨어 장치 계수기"
        TreeNode47.ImageIndex = 10
        TreeNode47.Name = "ACPI 절전 모드 단추"
        TreeNode47.SelectedImageIndex = 10
        TreeNode47.Tag = "10-15"
        TreeNode47.Text = "ACPI 절전 모드 단추"
        TreeNode48.ImageIndex = 10
        TreeNode48.Name = "High precision 이벤트 타이머"
        TreeNode48.SelectedImageIndex = 10
        TreeNode48.Tag = "10-16"
        TreeNode48.Text = "High precision 이벤트 타이머"
        TreeNode49.ImageIndex = 10
        TreeNode49.Name = "ISAPNP 데이터 읽기 포트"
        TreeNode49.SelectedImageIndex = 10
        TreeNode49.Tag = "10-17"
        TreeNode49.Text = "ISAPNP 데이터 읽기 포트"
        TreeNode50.ImageIndex = 10
        TreeNode50.Name = "Microsoft 시스템 관리 BIOS 드라이버"
        TreeNode50.SelectedImageIndex = 10
        TreeNode50.Tag = "10-18"
        TreeNode50.Text = "Microsoft 시스템 관리 BIOS 드라이버"
        TreeNode51.ImageIndex = 10
        TreeNode51.Name = "Microsoft ACPI-Compliant System"
        TreeNode51.SelectedImageIndex = 10
        TreeNode51.Tag = "10-19"
        TreeNode51.Text = "Microsoft ACPI-Compliant System"
        TreeNode52.ImageIndex = 10
        TreeNode52.Name = "Microsoft UAA Bus Driver for High Definition Audio"
        TreeNode52.SelectedImageIndex = 10
        TreeNode52.Tag = "10-20"
        TreeNode52.Text = "Microsoft UAA Bus Driver for High Definition Audio"
        TreeNode53.ImageIndex = 10
        TreeNode53.Name = "시스템 장치"
        TreeNode53.SelectedImageIndex = 10
        TreeNode53.Tag = "10"
        TreeNode53.Text = "시스템 장치"
        TreeNode54.ImageIndex = 11
        TreeNode54.Name = "ACPI 다중 프로세서 PC"
        TreeNode54.SelectedImageIndex = 11
        TreeNode54.Tag = "11-1"
        TreeNode54.Text = "ACPI 다중 프로세서 PC"
        TreeNode55.ImageIndex = 11
        TreeNode55.Name = "컴퓨터"
        TreeNode55.SelectedImageIndex = 11
        TreeNode55.Tag = "11"
        TreeNode55.Text = "컴퓨터"
        TreeNode56.ImageIndex = 12
        TreeNode56.Name = "표준 PS/2 키보드"
        TreeNode56.SelectedImageIndex = 12
        TreeNode56.Tag = "12-1"
        TreeNode56.Text = "표준 PS/2 키보드"
        TreeNode57.ImageIndex = 12
        TreeNode57.Name = "키보드"
        TreeNode57.SelectedImageIndex = 12
        TreeNode57.Tag = "12"
        TreeNode57.Text = "키보드"
        TreeNode58.ImageIndex = 13
        TreeNode58.Name = "통신 포트 (COM1)"
        TreeNode58.SelectedImageIndex = 13
        TreeNode58.Tag = "13-1"
        TreeNode58.Text = "통신 포트 (COM1)"
        TreeNode59.ImageIndex = 13
        TreeNode59.Name = "프린터 포트 (LPT1)"
        TreeNode59.SelectedImageIndex = 13
        TreeNode59.Tag = "13-2"
        TreeNode59.Text = "프린터 포트 (LPT1)"
        TreeNode60.ImageIndex = 13
        TreeNode60.Name = "포트 (COM 및 LPT)"
        TreeNode60.SelectedImageIndex = 13
        TreeNode60.Tag = "13"
        TreeNode60.Text = "포트 (COM 및 LPT)"
        TreeNode61.ImageIndex = 14
        TreeNode61.Name = "Intel® Core(TM)2 Duo CPU E7500@2.93GHz"
        TreeNode61.SelectedImageIndex = 14
        TreeNode61.Tag = "14-1"
        TreeNode61.Text = "Intel® Core(TM)2 Duo CPU E7500@2.93GHz"
        TreeNode62.ImageIndex = 14
        TreeNode62.Name = "Intel® Core(TM)2 Duo CPU E7500@2.93GHz"
        TreeNode62.SelectedImageIndex = 14
        TreeNode62.Tag = "14-2"
        TreeNode62.Text = "Intel® Core(TM)2 Duo CPU E7500@2.93GHz"
        TreeNode63.ImageIndex = 14
        TreeNode63.Name = "프로세서"
        TreeNode63.SelectedImageIndex = 14
        TreeNode63.Tag = "14"
        TreeNode63.Text = "프로세서"
        TreeNode64.ImageIndex = 15
        TreeNode64.Name = "표준 플로피 드라이브 컨트롤러"
        TreeNode64.SelectedImageIndex = 15
        TreeNode64.Tag = "15-1"
        TreeNode64.Text = "표준 플로피 드라이브 컨트롤러"
        TreeNode65.ImageIndex = 15
        TreeNode65.Name = "플로피 드라이브 컨트롤러"
        TreeNode65.SelectedImageIndex = 15
        TreeNode65.Tag = "15"
        TreeNode65.Text = "플로피 드라이브 컨트롤러"
        TreeNode66.ImageIndex = 0
        TreeNode66.Name = "root"
        TreeNode66.SelectedImageIndex = 0
        TreeNode66.Tag = "0"
        TreeNode66.Text = "ICQATEST"
        Me.tvList.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode66})
        Me.tvList.SelectedImageIndex = 0
        Me.tvList.Size = New System.Drawing.Size(759, 475)
        Me.tvList.TabIndex = 38
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "drive01.png")
        Me.imgList.Images.SetKeyName(1, "drive02.png")
        Me.imgList.Images.SetKeyName(2, "drive03.png")
        Me.imgList.Images.SetKeyName(3, "drive04.png")
        Me.imgList.Images.SetKeyName(4, "drive05.png")
        Me.imgList.Images.SetKeyName(5, "drive06.png")
        Me.imgList.Images.SetKeyName(6, "drive07.png")
        Me.imgList.Images.SetKeyName(7, "drive08.png")
        Me.imgList.Images.SetKeyName(8, "drive09.png")
        Me.imgList.Images.SetKeyName(9, "drive10.png")
        Me.imgList.Images.SetKeyName(10, "drive11.png")
        Me.imgList.Images.SetKeyName(11, "drive14.png")
        Me.imgList.Images.SetKeyName(12, "drive15.png")
        Me.imgList.Images.SetKeyName(13, "drive16.png")
        Me.imgList.Images.SetKeyName(14, "drive17.png")
        Me.imgList.Images.SetKeyName(15, "drive18.png")
        Me.imgList.Images.SetKeyName(16, "drive19.png")
        Me.imgList.Images.SetKeyName(17, "drive20.png")
        '
        'imgList2
        '
        Me.imgList2.ImageStream = CType(resources.GetObject("imgList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList2.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList2.Images.SetKeyName(0, "drive01.png")
        Me.imgList2.Images.SetKeyName(1, "driver01.png")
        Me.imgList2.Images.SetKeyName(2, "driver02.png")
        Me.imgList2.Images.SetKeyName(3, "driver03.png")
        Me.imgList2.Images.SetKeyName(4, "driver04.png")
        Me.imgList2.Images.SetKeyName(5, "driver05.png")
        Me.imgList2.Images.SetKeyName(6, "driver06.png")
        Me.imgList2.Images.SetKeyName(7, "driver07.png")
        Me.imgList2.Images.SetKeyName(8, "driver08.png")
        Me.imgList2.Images.SetKeyName(9, "driver09.png")
        Me.imgList2.Images.SetKeyName(10, "driver10.png")
        Me.imgList2.Images.SetKeyName(11, "driver11.png")
        Me.imgList2.Images.SetKeyName(12, "driver12.png")
        Me.imgList2.Images.SetKeyName(13, "driver13.png")
        Me.imgList2.Images.SetKeyName(14, "driver14.png")
        Me.imgList2.Images.SetKeyName(15, "driver15.png")
        Me.imgList2.Images.SetKeyName(16, "driver16.png")
        Me.imgList2.Images.SetKeyName(17, "driver17.png")
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(759, 546)
        Me.Controls.Add(Me.tvList)
        Me.Controls.Add(Me.stateMain)
        Me.Controls.Add(Me.toolMain)
        Me.Controls.Add(Me.mnuMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "장치 관리자"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.toolMain.ResumeLayout(False)
        Me.toolMain.PerformLayout()
        Me.cMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolActionDel As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionHard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionHard2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuView6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelp3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents cMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctoolDel As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuHard As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stateMain As System.Windows.Forms.StatusStrip
    Friend WithEvents tvList As System.Windows.Forms.TreeView
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents imgList2 As System.Windows.Forms.ImageList

End Class
