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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("정방향 조회 영역", 2, 2)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("역방향 조회 영역", 2, 2)
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("조건부 전달자", 2, 2)
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VALRIFENServer", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DNS", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode4})
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewIconBig = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewIconMiddle = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewIconSimple = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewDetail = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewUser = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelp3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.stateMain = New System.Windows.Forms.StatusStrip()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.toolMain = New System.Windows.Forms.ToolStrip()
        Me.tool1 = New System.Windows.Forms.ToolStripButton()
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.tvLeft = New System.Windows.Forms.TreeView()
        Me.panSubEtc = New System.Windows.Forms.Panel()
        Me.lblEtcSub = New System.Windows.Forms.Label()
        Me.lblEtcTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lvlevel2 = New System.Windows.Forms.ListView()
        Me.colL2A = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL2B = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL2C = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvLevel1 = New System.Windows.Forms.ListView()
        Me.colL1A = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1B = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1C = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.dmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dmenuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuRefreash = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmenuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.emenuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuReLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuNewHost = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuNewCname = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuNewMX = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuNewDomain = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuNewLet = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuNewRecord = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuWorkAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuProp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.fmenuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuReLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuNewPTR = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuNewCname = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuNewLet = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuNewRecord = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.fmenuWorkAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.fmenuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.fmenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.fmenuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.fmenuProp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.fmenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.gmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.gmenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.gmenuDelBar = New System.Windows.Forms.ToolStripSeparator()
        Me.gmenuProp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.gmenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain.SuspendLayout()
        Me.toolMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.panSubEtc.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dmenu.SuspendLayout()
        Me.emenu.SuspendLayout()
        Me.fmenu.SuspendLayout()
        Me.gmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction, Me.mnuView, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(1000, 24)
        Me.mnuMain.TabIndex = 30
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
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionNew, Me.ToolStripSeparator5, Me.mnuActionRefresh, Me.mnuActionExport, Me.ToolStripSeparator2, Me.mnuActionHelp})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionNew
        '
        Me.mnuActionNew.Name = "mnuActionNew"
        Me.mnuActionNew.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionNew.Text = "새 영역(&Z)..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        '
        'mnuActionRefresh
        '
        Me.mnuActionRefresh.Enabled = False
        Me.mnuActionRefresh.Name = "mnuActionRefresh"
        Me.mnuActionRefresh.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionRefresh.Text = "새로 고침(&F)"
        '
        'mnuActionExport
        '
        Me.mnuActionExport.Enabled = False
        Me.mnuActionExport.Name = "mnuActionExport"
        Me.mnuActionExport.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionExport.Text = "목록 내보내기(&L)..."
        Me.mnuActionExport.Visible = False
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(178, 6)
        '
        'mnuActionHelp
        '
        Me.mnuActionHelp.Enabled = False
        Me.mnuActionHelp.Name = "mnuActionHelp"
        Me.mnuActionHelp.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionHelp.Text = "도움말(&H)"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewAdd, Me.mnuViewIconBig, Me.mnuViewIconMiddle, Me.mnuViewIconSimple, Me.mnuViewDetail, Me.ToolStripSeparator3, Me.mnuViewUser})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(59, 20)
        Me.mnuView.Text = "보기(&V)"
        '
        'mnuViewAdd
        '
        Me.mnuViewAdd.Enabled = False
        Me.mnuViewAdd.Name = "mnuViewAdd"
        Me.mnuViewAdd.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewAdd.Text = "열 추가/제거(&A)..."
        '
        'mnuViewIconBig
        '
        Me.mnuViewIconBig.Enabled = False
        Me.mnuViewIconBig.Name = "mnuViewIconBig"
        Me.mnuViewIconBig.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewIconBig.Text = "큰 아이콘(&G)"
        '
        'mnuViewIconMiddle
        '
        Me.mnuViewIconMiddle.Enabled = False
        Me.mnuViewIconMiddle.Name = "mnuViewIconMiddle"
        Me.mnuViewIconMiddle.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewIconMiddle.Text = "작은 아이콘(&M)"
        '
        'mnuViewIconSimple
        '
        Me.mnuViewIconSimple.Enabled = False
        Me.mnuViewIconSimple.Name = "mnuViewIconSimple"
        Me.mnuViewIconSimple.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewIconSimple.Text = "간단히(&L)"
        '
        'mnuViewDetail
        '
        Me.mnuViewDetail.Checked = True
        Me.mnuViewDetail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewDetail.Enabled = False
        Me.mnuViewDetail.Name = "mnuViewDetail"
        Me.mnuViewDetail.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewDetail.Text = "자세히(&D)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(173, 6)
        '
        'mnuViewUser
        '
        Me.mnuViewUser.Enabled = False
        Me.mnuViewUser.Name = "mnuViewUser"
        Me.mnuViewUser.Size = New System.Drawing.Size(176, 22)
        Me.mnuViewUser.Text = "사용자 지정(&U)..."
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
        Me.mnuHelp4.Text = "DNS 정보"
        '
        'stateMain
        '
        Me.stateMain.Location = New System.Drawing.Point(0, 685)
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Size = New System.Drawing.Size(1000, 22)
        Me.stateMain.TabIndex = 34
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "dnsico01.png")
        Me.imgList.Images.SetKeyName(1, "dnsico02.png")
        Me.imgList.Images.SetKeyName(2, "dnsico03.png")
        Me.imgList.Images.SetKeyName(3, "dnsico04.png")
        Me.imgList.Images.SetKeyName(4, "dnsico05.png")
        '
        'toolMain
        '
        Me.toolMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool1})
        Me.toolMain.Location = New System.Drawing.Point(0, 24)
        Me.toolMain.Name = "toolMain"
        Me.toolMain.ShowItemToolTips = False
        Me.toolMain.Size = New System.Drawing.Size(1000, 25)
        Me.toolMain.TabIndex = 33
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
        'spMain
        '
        Me.spMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spMain.Location = New System.Drawing.Point(0, 49)
        Me.spMain.Name = "spMain"
        '
        'spMain.Panel1
        '
        Me.spMain.Panel1.Controls.Add(Me.tvLeft)
        '
        'spMain.Panel2
        '
        Me.spMain.Panel2.BackColor = System.Drawing.Color.White
        Me.spMain.Panel2.Controls.Add(Me.panSubEtc)
        Me.spMain.Panel2.Controls.Add(Me.lvlevel2)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel1)
        Me.spMain.Size = New System.Drawing.Size(1000, 636)
        Me.spMain.SplitterDistance = 188
        Me.spMain.TabIndex = 35
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgList
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        TreeNode1.ImageIndex = 2
        TreeNode1.Name = "nodA"
        TreeNode1.SelectedImageIndex = 2
        TreeNode1.Text = "정방향 조회 영역"
        TreeNode2.ImageIndex = 2
        TreeNode2.Name = "nodB"
        TreeNode2.SelectedImageIndex = 2
        TreeNode2.Text = "역방향 조회 영역"
        TreeNode3.ImageIndex = 2
        TreeNode3.Name = "nodC"
        TreeNode3.SelectedImageIndex = 2
        TreeNode3.Text = "조건부 전달자"
        TreeNode4.ImageIndex = 1
        TreeNode4.Name = "nodVALRIFENServer"
        TreeNode4.SelectedImageIndex = 1
        TreeNode4.Text = "VALRIFENServer"
        TreeNode5.ImageIndex = 0
        TreeNode5.Name = "nodDNS"
        TreeNode5.SelectedImageIndex = 0
        TreeNode5.StateImageKey = "(없음)"
        TreeNode5.Text = "DNS"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode5})
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.ShowLines = False
        Me.tvLeft.ShowRootLines = False
        Me.tvLeft.Size = New System.Drawing.Size(188, 636)
        Me.tvLeft.StateImageList = Me.imgList
        Me.tvLeft.TabIndex = 0
        '
        'panSubEtc
        '
        Me.panSubEtc.Controls.Add(Me.lblEtcSub)
        Me.panSubEtc.Controls.Add(Me.lblEtcTitle)
        Me.panSubEtc.Controls.Add(Me.PictureBox1)
        Me.panSubEtc.Location = New System.Drawing.Point(183, 51)
        Me.panSubEtc.Name = "panSubEtc"
        Me.panSubEtc.Size = New System.Drawing.Size(570, 401)
        Me.panSubEtc.TabIndex = 86
        '
        'lblEtcSub
        '
        Me.lblEtcSub.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblEtcSub.Location = New System.Drawing.Point(15, 58)
        Me.lblEtcSub.Name = "lblEtcSub"
        Me.lblEtcSub.Size = New System.Drawing.Size(552, 325)
        Me.lblEtcSub.TabIndex = 2
        Me.lblEtcSub.Text = "예약은"
        '
        'lblEtcTitle
        '
        Me.lblEtcTitle.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblEtcTitle.Location = New System.Drawing.Point(62, 21)
        Me.lblEtcTitle.Name = "lblEtcTitle"
        Me.lblEtcTitle.Size = New System.Drawing.Size(468, 23)
        Me.lblEtcTitle.TabIndex = 1
        Me.lblEtcTitle.Text = "예약"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(17, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(26, 26)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lvlevel2
        '
        Me.lvlevel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlevel2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL2A, Me.colL2B, Me.colL2C})
        Me.lvlevel2.Location = New System.Drawing.Point(28, 95)
        Me.lvlevel2.MultiSelect = False
        Me.lvlevel2.Name = "lvlevel2"
        Me.lvlevel2.Size = New System.Drawing.Size(149, 60)
        Me.lvlevel2.SmallImageList = Me.imgList
        Me.lvlevel2.TabIndex = 79
        Me.lvlevel2.UseCompatibleStateImageBehavior = False
        Me.lvlevel2.View = System.Windows.Forms.View.Details
        Me.lvlevel2.Visible = False
        '
        'colL2A
        '
        Me.colL2A.Text = "이름"
        Me.colL2A.Width = 200
        '
        'colL2B
        '
        Me.colL2B.Text = "종류"
        Me.colL2B.Width = 100
        '
        'colL2C
        '
        Me.colL2C.Text = "데이터"
        Me.colL2C.Width = 100
        '
        'lvLevel1
        '
        Me.lvLevel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL1A, Me.colL1B, Me.colL1C})
        Me.lvLevel1.Location = New System.Drawing.Point(28, 15)
        Me.lvLevel1.MultiSelect = False
        Me.lvLevel1.Name = "lvLevel1"
        Me.lvLevel1.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel1.SmallImageList = Me.imgList
        Me.lvLevel1.TabIndex = 78
        Me.lvLevel1.UseCompatibleStateImageBehavior = False
        Me.lvLevel1.View = System.Windows.Forms.View.Details
        Me.lvLevel1.Visible = False
        '
        'colL1A
        '
        Me.colL1A.Text = "이름"
        Me.colL1A.Width = 200
        '
        'colL1B
        '
        Me.colL1B.Text = "종류"
        Me.colL1B.Width = 100
        '
        'colL1C
        '
        Me.colL1C.Text = "상태"
        Me.colL1C.Width = 100
        '
        'dmenu
        '
        Me.dmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmenuNew, Me.ToolStripSeparator35, Me.dmenuView, Me.ToolStripSeparator36, Me.dmenuRefreash, Me.dmenuExport, Me.ToolStripSeparator37, Me.dmenuHelp})
        Me.dmenu.Name = "cMenu"
        Me.dmenu.Size = New System.Drawing.Size(182, 154)
        '
        'dmenuNew
        '
        Me.dmenuNew.Name = "dmenuNew"
        Me.dmenuNew.Size = New System.Drawing.Size(181, 22)
        Me.dmenuNew.Text = "새 영역(&Z)..."
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuView
        '
        Me.dmenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7})
        Me.dmenuView.Enabled = False
        Me.dmenuView.Name = "dmenuView"
        Me.dmenuView.Size = New System.Drawing.Size(181, 22)
        Me.dmenuView.Text = "보기(&V)"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem7.Text = "ToolStripMenuItem3"
        '
        'ToolStripSeparator36
        '
        Me.ToolStripSeparator36.Name = "ToolStripSeparator36"
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuRefreash
        '
        Me.dmenuRefreash.Enabled = False
        Me.dmenuRefreash.Name = "dmenuRefreash"
        Me.dmenuRefreash.Size = New System.Drawing.Size(181, 22)
        Me.dmenuRefreash.Text = "새로 고침(&F)"
        '
        'dmenuExport
        '
        Me.dmenuExport.Enabled = False
        Me.dmenuExport.Name = "dmenuExport"
        Me.dmenuExport.Size = New System.Drawing.Size(181, 22)
        Me.dmenuExport.Text = "목록 내보내기(&L)..."
        Me.dmenuExport.Visible = False
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuHelp
        '
        Me.dmenuHelp.Enabled = False
        Me.dmenuHelp.Name = "dmenuHelp"
        Me.dmenuHelp.Size = New System.Drawing.Size(181, 22)
        Me.dmenuHelp.Text = "도움말(&H)"
        '
        'emenu
        '
        Me.emenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.emenuUpdate, Me.emenuReLoad, Me.emenuNewHost, Me.emenuNewCname, Me.emenuNewMX, Me.emenuNewDomain, Me.emenuNewLet, Me.emenuNewRecord, Me.ToolStripSeparator6, Me.emenuWorkAll, Me.ToolStripSeparator7, Me.emenuView, Me.ToolStripSeparator9, Me.emenuDel, Me.emenuRefresh, Me.emenuExport, Me.ToolStripSeparator10, Me.emenuProp, Me.ToolStripSeparator29, Me.emenuHelp})
        Me.emenu.Name = "cMenu"
        Me.emenu.Size = New System.Drawing.Size(241, 364)
        '
        'emenuUpdate
        '
        Me.emenuUpdate.Name = "emenuUpdate"
        Me.emenuUpdate.Size = New System.Drawing.Size(240, 22)
        Me.emenuUpdate.Text = "서버 데이터 파일 업데이트(&U)"
        '
        'emenuReLoad
        '
        Me.emenuReLoad.Name = "emenuReLoad"
        Me.emenuReLoad.Size = New System.Drawing.Size(240, 22)
        Me.emenuReLoad.Text = "다시 로드(&E)"
        '
        'emenuNewHost
        '
        Me.emenuNewHost.Name = "emenuNewHost"
        Me.emenuNewHost.Size = New System.Drawing.Size(240, 22)
        Me.emenuNewHost.Text = "새 호스트(A 또는 AAAA)(&S)..."
        '
        'emenuNewCname
        '
        Me.emenuNewCname.Name = "emenuNewCname"
        Me.emenuNewCname.Size = New System.Drawing.Size(240, 22)
        Me.emenuNewCname.Text = "새 별칭(CNAME)(&A)..."
        '
        'emenuNewMX
        '
        Me.emenuNewMX.Name = "emenuNewMX"
        Me.emenuNewMX.Size = New System.Drawing.Size(240, 22)
        Me.emenuNewMX.Text = "새 MX(메일 교환기)(&M)..."
        '
        'emenuNewDomain
        '
        Me.emenuNewDomain.Enabled = False
        Me.emenuNewDomain.Name = "emenuNewDomain"
        Me.emenuNewDomain.Size = New System.Drawing.Size(240, 22)
        Me.emenuNewDomain.Text = "새 도메인(&O)..."
        '
        'emenuNewLet
        '
        Me.emenuNewLet.Enabled = False
        Me.emenuNewLet.Name = "emenuNewLet"
        Me.emenuNewLet.Size = New System.Drawing.Size(240, 22)
        Me.emenuNewLet.Text = "새 위임(G)..."
        '
        'emenuNewRecord
        '
        Me.emenuNewRecord.Name = "emenuNewRecord"
        Me.emenuNewRecord.Size = New System.Drawing.Size(240, 22)
        Me.emenuNewRecord.Text = "다른 새 레코드(&C)..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(237, 6)
        '
        'emenuWorkAll
        '
        Me.emenuWorkAll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.emenuWorkAll.Enabled = False
        Me.emenuWorkAll.Name = "emenuWorkAll"
        Me.emenuWorkAll.Size = New System.Drawing.Size(240, 22)
        Me.emenuWorkAll.Text = "모든 작업(&K)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(237, 6)
        '
        'emenuView
        '
        Me.emenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.emenuView.Enabled = False
        Me.emenuView.Name = "emenuView"
        Me.emenuView.Size = New System.Drawing.Size(240, 22)
        Me.emenuView.Text = "보기(&V)"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem2.Text = "ToolStripMenuItem2"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(237, 6)
        '
        'emenuDel
        '
        Me.emenuDel.Name = "emenuDel"
        Me.emenuDel.Size = New System.Drawing.Size(240, 22)
        Me.emenuDel.Text = "삭제(&D)"
        '
        'emenuRefresh
        '
        Me.emenuRefresh.Enabled = False
        Me.emenuRefresh.Name = "emenuRefresh"
        Me.emenuRefresh.Size = New System.Drawing.Size(240, 22)
        Me.emenuRefresh.Text = "새로 고침(&F)"
        '
        'emenuExport
        '
        Me.emenuExport.Enabled = False
        Me.emenuExport.Name = "emenuExport"
        Me.emenuExport.Size = New System.Drawing.Size(240, 22)
        Me.emenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(237, 6)
        '
        'emenuProp
        '
        Me.emenuProp.Name = "emenuProp"
        Me.emenuProp.Size = New System.Drawing.Size(240, 22)
        Me.emenuProp.Text = "속성(&R)"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(237, 6)
        '
        'emenuHelp
        '
        Me.emenuHelp.Enabled = False
        Me.emenuHelp.Name = "emenuHelp"
        Me.emenuHelp.Size = New System.Drawing.Size(240, 22)
        Me.emenuHelp.Text = "도움말(&H)"
        '
        'fmenu
        '
        Me.fmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fmenuUpdate, Me.fmenuReLoad, Me.fmenuNewPTR, Me.fmenuNewCname, Me.fmenuNewLet, Me.fmenuNewRecord, Me.ToolStripSeparator8, Me.fmenuWorkAll, Me.ToolStripSeparator11, Me.fmenuView, Me.ToolStripSeparator12, Me.fmenuDel, Me.fmenuRefresh, Me.fmenuExport, Me.ToolStripSeparator13, Me.fmenuProp, Me.ToolStripSeparator14, Me.fmenuHelp})
        Me.fmenu.Name = "cMenu"
        Me.fmenu.Size = New System.Drawing.Size(239, 320)
        '
        'fmenuUpdate
        '
        Me.fmenuUpdate.Name = "fmenuUpdate"
        Me.fmenuUpdate.Size = New System.Drawing.Size(238, 22)
        Me.fmenuUpdate.Text = "서버 데이터 파일 업데이트(&U)"
        '
        'fmenuReLoad
        '
        Me.fmenuReLoad.Name = "fmenuReLoad"
        Me.fmenuReLoad.Size = New System.Drawing.Size(238, 22)
        Me.fmenuReLoad.Text = "다시 로드(&E)"
        '
        'fmenuNewPTR
        '
        Me.fmenuNewPTR.Name = "fmenuNewPTR"
        Me.fmenuNewPTR.Size = New System.Drawing.Size(238, 22)
        Me.fmenuNewPTR.Text = "새 PTR(포인터)(&P)..."
        '
        'fmenuNewCname
        '
        Me.fmenuNewCname.Name = "fmenuNewCname"
        Me.fmenuNewCname.Size = New System.Drawing.Size(238, 22)
        Me.fmenuNewCname.Text = "새 별칭(CNAME)(&A)..."
        '
        'fmenuNewLet
        '
        Me.fmenuNewLet.Enabled = False
        Me.fmenuNewLet.Name = "fmenuNewLet"
        Me.fmenuNewLet.Size = New System.Drawing.Size(238, 22)
        Me.fmenuNewLet.Text = "새 위임(G)..."
        '
        'fmenuNewRecord
        '
        Me.fmenuNewRecord.Name = "fmenuNewRecord"
        Me.fmenuNewRecord.Size = New System.Drawing.Size(238, 22)
        Me.fmenuNewRecord.Text = "다른 새 레코드(&C)..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(235, 6)
        '
        'fmenuWorkAll
        '
        Me.fmenuWorkAll.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem13})
        Me.fmenuWorkAll.Enabled = False
        Me.fmenuWorkAll.Name = "fmenuWorkAll"
        Me.fmenuWorkAll.Size = New System.Drawing.Size(238, 22)
        Me.fmenuWorkAll.Text = "모든 작업(&K)"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem13.Text = "ToolStripMenuItem1"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(235, 6)
        '
        'fmenuView
        '
        Me.fmenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem15})
        Me.fmenuView.Enabled = False
        Me.fmenuView.Name = "fmenuView"
        Me.fmenuView.Size = New System.Drawing.Size(238, 22)
        Me.fmenuView.Text = "보기(&V)"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem15.Text = "ToolStripMenuItem2"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(235, 6)
        '
        'fmenuDel
        '
        Me.fmenuDel.Name = "fmenuDel"
        Me.fmenuDel.Size = New System.Drawing.Size(238, 22)
        Me.fmenuDel.Text = "삭제(&D)"
        '
        'fmenuRefresh
        '
        Me.fmenuRefresh.Enabled = False
        Me.fmenuRefresh.Name = "fmenuRefresh"
        Me.fmenuRefresh.Size = New System.Drawing.Size(238, 22)
        Me.fmenuRefresh.Text = "새로 고침(&F)"
        '
        'fmenuExport
        '
        Me.fmenuExport.Enabled = False
        Me.fmenuExport.Name = "fmenuExport"
        Me.fmenuExport.Size = New System.Drawing.Size(238, 22)
        Me.fmenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(235, 6)
        '
        'fmenuProp
        '
        Me.fmenuProp.Name = "fmenuProp"
        Me.fmenuProp.Size = New System.Drawing.Size(238, 22)
        Me.fmenuProp.Text = "속성(&R)"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(235, 6)
        '
        'fmenuHelp
        '
        Me.fmenuHelp.Enabled = False
        Me.fmenuHelp.Name = "fmenuHelp"
        Me.fmenuHelp.Size = New System.Drawing.Size(238, 22)
        Me.fmenuHelp.Text = "도움말(&H)"
        '
        'gmenu
        '
        Me.gmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.gmenuDel, Me.gmenuDelBar, Me.gmenuProp, Me.ToolStripSeparator19, Me.gmenuHelp})
        Me.gmenu.Name = "cMenu"
        Me.gmenu.Size = New System.Drawing.Size(131, 82)
        '
        'gmenuDel
        '
        Me.gmenuDel.Name = "gmenuDel"
        Me.gmenuDel.Size = New System.Drawing.Size(130, 22)
        Me.gmenuDel.Text = "삭제(&D)"
        '
        'gmenuDelBar
        '
        Me.gmenuDelBar.Name = "gmenuDelBar"
        Me.gmenuDelBar.Size = New System.Drawing.Size(127, 6)
        '
        'gmenuProp
        '
        Me.gmenuProp.Name = "gmenuProp"
        Me.gmenuProp.Size = New System.Drawing.Size(130, 22)
        Me.gmenuProp.Text = "속성(&R)"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(127, 6)
        '
        'gmenuHelp
        '
        Me.gmenuHelp.Enabled = False
        Me.gmenuHelp.Name = "gmenuHelp"
        Me.gmenuHelp.Size = New System.Drawing.Size(130, 22)
        Me.gmenuHelp.Text = "도움말(&H)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 707)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.stateMain)
        Me.Controls.Add(Me.toolMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "DNS 관리자"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.toolMain.ResumeLayout(False)
        Me.toolMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.panSubEtc.ResumeLayout(False)
        Me.panSubEtc.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dmenu.ResumeLayout(False)
        Me.emenu.ResumeLayout(False)
        Me.fmenu.ResumeLayout(False)
        Me.gmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewIconBig As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewIconMiddle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewIconSimple As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuViewUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelp3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stateMain As System.Windows.Forms.StatusStrip
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents toolMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents panSubEtc As System.Windows.Forms.Panel
    Friend WithEvents lblEtcSub As System.Windows.Forms.Label
    Friend WithEvents lblEtcTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lvlevel2 As System.Windows.Forms.ListView
    Friend WithEvents colL2A As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLevel1 As System.Windows.Forms.ListView
    Friend WithEvents colL1A As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1C As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2C As System.Windows.Forms.ColumnHeader
    Friend WithEvents dmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dmenuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents emenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator29 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuReLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuNewHost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuNewCname As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuNewMX As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuNewDomain As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuNewLet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuNewRecord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuWorkAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents fmenuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuReLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuNewPTR As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuNewCname As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuNewLet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuNewRecord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents fmenuWorkAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem13 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents fmenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem15 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents fmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fmenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents fmenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents fmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents gmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents gmenuDelBar As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents gmenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents gmenuHelp As System.Windows.Forms.ToolStripMenuItem
End Class
