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
        Me.components = New System.ComponentModel.Container
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("공유", 2)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("세션", 2)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("열린 파일", 2)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("공유", 2, 3)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("세션", 2, 3)
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("열린 파일", 2, 3)
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("공유 폴더", 2, 2, New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3})
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("시스템 도구", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("컴퓨터 관리 (로컬)", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode5})
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.stateMain = New System.Windows.Forms.StatusStrip
        Me.toolMain = New System.Windows.Forms.ToolStrip
        Me.tool1 = New System.Windows.Forms.ToolStripButton
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionShareNew = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionMake = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionMakeNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewIconBig = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewIconMiddle = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewIconSimple = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuViewDetail = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuViewUser = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuHelp3 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuHelp4 = New System.Windows.Forms.ToolStripMenuItem
        Me.spMain = New System.Windows.Forms.SplitContainer
        Me.tvLeft = New System.Windows.Forms.TreeView
        Me.panSubEtc = New System.Windows.Forms.Panel
        Me.lblEtcSub = New System.Windows.Forms.Label
        Me.lblEtcTitle = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lvlevel2 = New System.Windows.Forms.ListView
        Me.colL2A = New System.Windows.Forms.ColumnHeader
        Me.colL2B = New System.Windows.Forms.ColumnHeader
        Me.colL2C = New System.Windows.Forms.ColumnHeader
        Me.colL2D = New System.Windows.Forms.ColumnHeader
        Me.colL2E = New System.Windows.Forms.ColumnHeader
        Me.lvLevel1 = New System.Windows.Forms.ListView
        Me.colL1A = New System.Windows.Forms.ColumnHeader
        Me.emenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.emenuOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.emenuShareStop = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.emenuWork = New System.Windows.Forms.ToolStripMenuItem
        Me.emenuWorkOpen = New System.Windows.Forms.ToolStripMenuItem
        Me.emenuWorkStop = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.emenuRefreash = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.emenuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.emenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.dmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dmenuShareNew = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuMake = New System.Windows.Forms.ToolStripMenuItem
        Me.dmenuMakeNew = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuRefreash = New System.Windows.Forms.ToolStripMenuItem
        Me.dmenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.toolMain.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.panSubEtc.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.emenu.SuspendLayout()
        Me.dmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "usermgr1.png")
        Me.imgList.Images.SetKeyName(1, "usermgr2.png")
        Me.imgList.Images.SetKeyName(2, "share3.png")
        Me.imgList.Images.SetKeyName(3, "share4.png")
        Me.imgList.Images.SetKeyName(4, "share5.png")
        '
        'stateMain
        '
        Me.stateMain.Location = New System.Drawing.Point(0, 672)
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Size = New System.Drawing.Size(990, 22)
        Me.stateMain.TabIndex = 37
        '
        'toolMain
        '
        Me.toolMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool1})
        Me.toolMain.Location = New System.Drawing.Point(0, 24)
        Me.toolMain.Name = "toolMain"
        Me.toolMain.ShowItemToolTips = False
        Me.toolMain.Size = New System.Drawing.Size(990, 25)
        Me.toolMain.TabIndex = 36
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
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction, Me.mnuView, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(990, 24)
        Me.mnuMain.TabIndex = 35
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
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionShareNew, Me.ToolStripSeparator5, Me.mnuActionMake, Me.mnuActionView, Me.ToolStripSeparator15, Me.mnuActionRefresh, Me.mnuActionExport, Me.ToolStripSeparator2, Me.mnuActionHelp})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionShareNew
        '
        Me.mnuActionShareNew.Name = "mnuActionShareNew"
        Me.mnuActionShareNew.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionShareNew.Text = "새 공유(&S)..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        '
        'mnuActionMake
        '
        Me.mnuActionMake.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionMakeNew})
        Me.mnuActionMake.Name = "mnuActionMake"
        Me.mnuActionMake.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionMake.Text = "새로 만들기(&N)"
        '
        'mnuActionMakeNew
        '
        Me.mnuActionMakeNew.Name = "mnuActionMakeNew"
        Me.mnuActionMakeNew.Size = New System.Drawing.Size(130, 22)
        Me.mnuActionMakeNew.Text = "공유(&S)..."
        '
        'mnuActionView
        '
        Me.mnuActionView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.mnuActionView.Enabled = False
        Me.mnuActionView.Name = "mnuActionView"
        Me.mnuActionView.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionView.Text = "보기(&V)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(178, 6)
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
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(178, 6)
        '
        'mnuActionHelp
        '
        Me.mnuActionHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12})
        Me.mnuActionHelp.Enabled = False
        Me.mnuActionHelp.Name = "mnuActionHelp"
        Me.mnuActionHelp.Size = New System.Drawing.Size(181, 22)
        Me.mnuActionHelp.Text = "도움말(&H)"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(194, 22)
        Me.ToolStripMenuItem12.Text = "ToolStripMenuItem12"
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
        Me.mnuHelp4.Text = "공유 폴더 확장 정보"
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
        Me.spMain.Size = New System.Drawing.Size(990, 623)
        Me.spMain.SplitterDistance = 186
        Me.spMain.TabIndex = 38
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
        TreeNode1.Name = "nodApp"
        TreeNode1.SelectedImageIndex = 3
        TreeNode1.Text = "공유"
        TreeNode2.ImageIndex = 2
        TreeNode2.Name = "nodSec"
        TreeNode2.SelectedImageIndex = 3
        TreeNode2.Text = "세션"
        TreeNode3.ImageIndex = 2
        TreeNode3.Name = "nodSetup"
        TreeNode3.SelectedImageIndex = 3
        TreeNode3.Text = "열린 파일"
        TreeNode4.ImageIndex = 2
        TreeNode4.Name = "nodLog"
        TreeNode4.SelectedImageIndex = 2
        TreeNode4.Text = "공유 폴더"
        TreeNode5.ImageIndex = 1
        TreeNode5.Name = "nod0"
        TreeNode5.SelectedImageIndex = 1
        TreeNode5.Text = "시스템 도구"
        TreeNode6.ImageIndex = 0
        TreeNode6.Name = "nodEvent"
        TreeNode6.SelectedImageIndex = 0
        TreeNode6.StateImageKey = "(없음)"
        TreeNode6.Text = "컴퓨터 관리 (로컬)"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode6})
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.ShowLines = False
        Me.tvLeft.ShowRootLines = False
        Me.tvLeft.Size = New System.Drawing.Size(186, 623)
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
        Me.lvlevel2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL2A, Me.colL2B, Me.colL2C, Me.colL2D, Me.colL2E})
        Me.lvlevel2.FullRowSelect = True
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
        Me.colL2A.Text = "공유 이름"
        Me.colL2A.Width = 100
        '
        'colL2B
        '
        Me.colL2B.Text = "폴더 경로"
        Me.colL2B.Width = 150
        '
        'colL2C
        '
        Me.colL2C.Text = "종류"
        Me.colL2C.Width = 150
        '
        'colL2D
        '
        Me.colL2D.Text = "클라이언트 연결 수"
        Me.colL2D.Width = 100
        '
        'colL2E
        '
        Me.colL2E.Text = "설명"
        Me.colL2E.Width = 100
        '
        'lvLevel1
        '
        Me.lvLevel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL1A})
        Me.lvLevel1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3})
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
        'emenu
        '
        Me.emenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.emenuOpen, Me.emenuShareStop, Me.ToolStripSeparator19, Me.emenuWork, Me.ToolStripSeparator7, Me.emenuRefreash, Me.ToolStripSeparator6, Me.emenuProp, Me.ToolStripSeparator8, Me.emenuHelp})
        Me.emenu.Name = "cMenu"
        Me.emenu.Size = New System.Drawing.Size(147, 160)
        '
        'emenuOpen
        '
        Me.emenuOpen.Enabled = False
        Me.emenuOpen.Name = "emenuOpen"
        Me.emenuOpen.Size = New System.Drawing.Size(146, 22)
        Me.emenuOpen.Text = "열기(&O)"
        '
        'emenuShareStop
        '
        Me.emenuShareStop.Name = "emenuShareStop"
        Me.emenuShareStop.Size = New System.Drawing.Size(146, 22)
        Me.emenuShareStop.Text = "공유 중지(&S)"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(143, 6)
        '
        'emenuWork
        '
        Me.emenuWork.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.emenuWorkOpen, Me.emenuWorkStop})
        Me.emenuWork.Name = "emenuWork"
        Me.emenuWork.Size = New System.Drawing.Size(146, 22)
        Me.emenuWork.Text = "모든 작업(&K)"
        '
        'emenuWorkOpen
        '
        Me.emenuWorkOpen.Enabled = False
        Me.emenuWorkOpen.Name = "emenuWorkOpen"
        Me.emenuWorkOpen.Size = New System.Drawing.Size(146, 22)
        Me.emenuWorkOpen.Text = "열기(&O)"
        '
        'emenuWorkStop
        '
        Me.emenuWorkStop.Name = "emenuWorkStop"
        Me.emenuWorkStop.Size = New System.Drawing.Size(146, 22)
        Me.emenuWorkStop.Text = "공유 중지(&S)"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(143, 6)
        '
        'emenuRefreash
        '
        Me.emenuRefreash.Enabled = False
        Me.emenuRefreash.Name = "emenuRefreash"
        Me.emenuRefreash.Size = New System.Drawing.Size(146, 22)
        Me.emenuRefreash.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(143, 6)
        '
        'emenuProp
        '
        Me.emenuProp.Name = "emenuProp"
        Me.emenuProp.Size = New System.Drawing.Size(146, 22)
        Me.emenuProp.Text = "속성(&R)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(143, 6)
        '
        'emenuHelp
        '
        Me.emenuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.emenuHelp.Enabled = False
        Me.emenuHelp.Name = "emenuHelp"
        Me.emenuHelp.Size = New System.Drawing.Size(146, 22)
        Me.emenuHelp.Text = "도움말(&H)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem1.Text = "ToolStripMenuItem1"
        '
        'dmenu
        '
        Me.dmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmenuShareNew, Me.ToolStripSeparator35, Me.dmenuMake, Me.ToolStripSeparator17, Me.dmenuView, Me.ToolStripSeparator36, Me.dmenuRefreash, Me.dmenuExport, Me.ToolStripSeparator37, Me.dmenuHelp})
        Me.dmenu.Name = "cMenu"
        Me.dmenu.Size = New System.Drawing.Size(182, 160)
        '
        'dmenuShareNew
        '
        Me.dmenuShareNew.Name = "dmenuShareNew"
        Me.dmenuShareNew.Size = New System.Drawing.Size(181, 22)
        Me.dmenuShareNew.Text = "새 공유(&S)..."
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuMake
        '
        Me.dmenuMake.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmenuMakeNew})
        Me.dmenuMake.Name = "dmenuMake"
        Me.dmenuMake.Size = New System.Drawing.Size(181, 22)
        Me.dmenuMake.Text = "새로 만들기(&N)"
        '
        'dmenuMakeNew
        '
        Me.dmenuMakeNew.Name = "dmenuMakeNew"
        Me.dmenuMakeNew.Size = New System.Drawing.Size(130, 22)
        Me.dmenuMakeNew.Text = "공유(&S)..."
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(178, 6)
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
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 694)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.stateMain)
        Me.Controls.Add(Me.toolMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "컴퓨터 관리"
        Me.toolMain.ResumeLayout(False)
        Me.toolMain.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.panSubEtc.ResumeLayout(False)
        Me.panSubEtc.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.emenu.ResumeLayout(False)
        Me.dmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents stateMain As System.Windows.Forms.StatusStrip
    Friend WithEvents toolMain As System.Windows.Forms.ToolStrip
    Friend WithEvents tool1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionShareNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionRefresh As System.Windows.Forms.ToolStripMenuItem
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
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents panSubEtc As System.Windows.Forms.Panel
    Friend WithEvents lblEtcSub As System.Windows.Forms.Label
    Friend WithEvents lblEtcTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lvlevel2 As System.Windows.Forms.ListView
    Friend WithEvents colL2A As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2C As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLevel1 As System.Windows.Forms.ListView
    Friend WithEvents colL1A As System.Windows.Forms.ColumnHeader
    Friend WithEvents emenuOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionMake As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem12 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuShareNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuMake As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuShareStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuWork As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuWorkOpen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents colL2D As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2E As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuActionMakeNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuMakeNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuWorkStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
End Class
