Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim nodOption4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("서버 옵션", 3, 3)
        Dim nodAlow4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("허용", 5, 5)
        Dim nodDeny4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("거부", 6, 6)
        Dim nodFilter4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("필터", 4, 4, New System.Windows.Forms.TreeNode() {nodAlow4, nodDeny4})
        Dim nodIPv4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IPv4", 2, 2, New System.Windows.Forms.TreeNode() {nodOption4, nodFilter4})
        Dim nodOption6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("서버 옵션", 3, 3)
        Dim nodIPv6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("IPv6", 2, 2, New System.Windows.Forms.TreeNode() {nodOption6})
        Dim nodICQAServer As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("ICQAServer", 1, 1, New System.Windows.Forms.TreeNode() {nodIPv4, nodIPv6})
        Dim nodDHCP As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DHCP", 0, 0, New System.Windows.Forms.TreeNode() {nodICQAServer})
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.mnuMain = New System.Windows.Forms.MenuStrip
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuFileOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionAnaly = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionNew = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionNew2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionClass1 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionClass2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionRang = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuActionExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionPro = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuActionHelp = New System.Windows.Forms.ToolStripMenuItem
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
        Me.toolMain = New System.Windows.Forms.ToolStrip
        Me.tool1 = New System.Windows.Forms.ToolStripButton
        Me.stateMain = New System.Windows.Forms.StatusStrip
        Me.cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.lmenuAnaly = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.lmenuNew2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuClass = New System.Windows.Forms.ToolStripMenuItem
        Me.lmenuClass2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuRang = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.lmenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.lmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.spMain = New System.Windows.Forms.SplitContainer
        Me.tvLeft = New System.Windows.Forms.TreeView
        Me.lvLevel5 = New System.Windows.Forms.ListView
        Me.colL5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.panSubEtc = New System.Windows.Forms.Panel
        Me.lblEtcSub = New System.Windows.Forms.Label
        Me.lblEtcTitle = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lvLevel4D = New System.Windows.Forms.ListView
        Me.colL4D1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4D2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4D3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4D4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvLevel4B = New System.Windows.Forms.ListView
        Me.colL4B1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B5 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B6 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B7 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B8 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4B9 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvLevel4A = New System.Windows.Forms.ListView
        Me.colL4A1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4A2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4A3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvLevel4E = New System.Windows.Forms.ListView
        Me.colL4E1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL4E2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvLevel3C = New System.Windows.Forms.ListView
        Me.colL3C1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL3C2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvLevel3B = New System.Windows.Forms.ListView
        Me.colL3B1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL3B2 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL3B3 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL3B4 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvlevel3A = New System.Windows.Forms.ListView
        Me.colL3A1 = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.lvLevel2 = New System.Windows.Forms.ListView
        Me.colL2A = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL2B = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.colL2C = CType(New System.Windows.Forms.ColumnHeader, System.Windows.Forms.ColumnHeader)
        Me.dmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dmenuAnaly = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuHigh = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuCustom = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuActive = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.dmenuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.dmenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.dmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.emenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.emenuRang = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.emenuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.emenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator31 = New System.Windows.Forms.ToolStripSeparator
        Me.emenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.fmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.fmenuFilter = New System.Windows.Forms.ToolStripMenuItem
        Me.fmenuUse = New System.Windows.Forms.ToolStripMenuItem
        Me.fmenuUseNot = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.fmenuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.fmenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.fmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.gmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.gmenuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.gmenuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.gmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.hmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.hmenuEdit = New System.Windows.Forms.ToolStripMenuItem
        Me.hmenuMove = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator30 = New System.Windows.Forms.ToolStripSeparator
        Me.hmenuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.hmenuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.imenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.imenuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator34 = New System.Windows.Forms.ToolStripSeparator
        Me.imenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator32 = New System.Windows.Forms.ToolStripSeparator
        Me.imenuRefreash = New System.Windows.Forms.ToolStripMenuItem
        Me.imenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator33 = New System.Windows.Forms.ToolStripSeparator
        Me.imenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.jmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.jmenuProm = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator35 = New System.Windows.Forms.ToolStripSeparator
        Me.jmenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator36 = New System.Windows.Forms.ToolStripSeparator
        Me.jmenuRefreash = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator37 = New System.Windows.Forms.ToolStripSeparator
        Me.jmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.kmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.kmenuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator38 = New System.Windows.Forms.ToolStripSeparator
        Me.kmenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator39 = New System.Windows.Forms.ToolStripSeparator
        Me.kmenuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.kmenuRefreash = New System.Windows.Forms.ToolStripMenuItem
        Me.kmenuExport = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator40 = New System.Windows.Forms.ToolStripSeparator
        Me.kmenuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator41 = New System.Windows.Forms.ToolStripSeparator
        Me.kmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.Mmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MmenuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.MmenuRefreash = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator42 = New System.Windows.Forms.ToolStripSeparator
        Me.MmenuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator43 = New System.Windows.Forms.ToolStripSeparator
        Me.MmenuHelp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuMain.SuspendLayout()
        Me.toolMain.SuspendLayout()
        Me.cmenu.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.panSubEtc.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dmenu.SuspendLayout()
        Me.emenu.SuspendLayout()
        Me.fmenu.SuspendLayout()
        Me.gmenu.SuspendLayout()
        Me.hmenu.SuspendLayout()
        Me.imenu.SuspendLayout()
        Me.jmenu.SuspendLayout()
        Me.kmenu.SuspendLayout()
        Me.Mmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "dhcpi1.png")
        Me.imgList.Images.SetKeyName(1, "dhcpi2.png")
        Me.imgList.Images.SetKeyName(2, "dhcpi3.png")
        Me.imgList.Images.SetKeyName(3, "dhcpi4.png")
        Me.imgList.Images.SetKeyName(4, "dhcpi5.png")
        Me.imgList.Images.SetKeyName(5, "dhcpi6.png")
        Me.imgList.Images.SetKeyName(6, "dhcpi7.png")
        Me.imgList.Images.SetKeyName(7, "dhcpi8.png")
        Me.imgList.Images.SetKeyName(8, "dhcpi9.png")
        Me.imgList.Images.SetKeyName(9, "dhcpi10.png")
        Me.imgList.Images.SetKeyName(10, "dhcpi11.png")
        Me.imgList.Images.SetKeyName(11, "dhcpi12.png")
        Me.imgList.Images.SetKeyName(12, "dhcpi13.png")
        Me.imgList.Images.SetKeyName(13, "dhcpi14.png")
        Me.imgList.Images.SetKeyName(14, "dhcpi15.png")
        Me.imgList.Images.SetKeyName(15, "dhcpi16.png")
        Me.imgList.Images.SetKeyName(16, "dhcpi17.png")
        Me.imgList.Images.SetKeyName(17, "dhcpi18.png")
        Me.imgList.Images.SetKeyName(18, "dhcpi19.png")
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction, Me.mnuView, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(948, 24)
        Me.mnuMain.TabIndex = 29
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
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionAnaly, Me.ToolStripSeparator5, Me.mnuActionNew, Me.mnuActionNew2, Me.ToolStripSeparator6, Me.mnuActionClass1, Me.mnuActionClass2, Me.ToolStripSeparator7, Me.mnuActionRang, Me.ToolStripSeparator9, Me.mnuActionOption, Me.ToolStripSeparator10, Me.mnuActionRefresh, Me.mnuActionExport, Me.ToolStripSeparator2, Me.mnuActionPro, Me.ToolStripSeparator11, Me.mnuActionHelp})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionAnaly
        '
        Me.mnuActionAnaly.Enabled = False
        Me.mnuActionAnaly.Name = "mnuActionAnaly"
        Me.mnuActionAnaly.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionAnaly.Text = "통계 표시(&S)..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionNew
        '
        Me.mnuActionNew.Name = "mnuActionNew"
        Me.mnuActionNew.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionNew.Text = "새 범위(&P)..."
        '
        'mnuActionNew2
        '
        Me.mnuActionNew2.Enabled = False
        Me.mnuActionNew2.Name = "mnuActionNew2"
        Me.mnuActionNew2.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionNew2.Text = "새 멀티캐스트 범위(&M)..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionClass1
        '
        Me.mnuActionClass1.Enabled = False
        Me.mnuActionClass1.Name = "mnuActionClass1"
        Me.mnuActionClass1.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionClass1.Text = "사용자 클래스 정의(&N)..."
        '
        'mnuActionClass2
        '
        Me.mnuActionClass2.Enabled = False
        Me.mnuActionClass2.Name = "mnuActionClass2"
        Me.mnuActionClass2.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionClass2.Text = "공급업체 클래스 정의(&C)..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionRang
        '
        Me.mnuActionRang.Enabled = False
        Me.mnuActionRang.Name = "mnuActionRang"
        Me.mnuActionRang.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionRang.Text = "모든 범위를 조정(&A)..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionOption
        '
        Me.mnuActionOption.Enabled = False
        Me.mnuActionOption.Name = "mnuActionOption"
        Me.mnuActionOption.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionOption.Text = "미리 정의된 옵션 설정(&E)..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionRefresh
        '
        Me.mnuActionRefresh.Enabled = False
        Me.mnuActionRefresh.Name = "mnuActionRefresh"
        Me.mnuActionRefresh.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionRefresh.Text = "새로 고침(&F)"
        '
        'mnuActionExport
        '
        Me.mnuActionExport.Enabled = False
        Me.mnuActionExport.Name = "mnuActionExport"
        Me.mnuActionExport.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(223, 6)
        '
        'mnuActionPro
        '
        Me.mnuActionPro.Enabled = False
        Me.mnuActionPro.Name = "mnuActionPro"
        Me.mnuActionPro.Size = New System.Drawing.Size(226, 22)
        Me.mnuActionPro.Text = "속성(&R)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(223, 6)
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
        Me.mnuHelp4.Text = "DHCP 정보"
        '
        'toolMain
        '
        Me.toolMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool1})
        Me.toolMain.Location = New System.Drawing.Point(0, 24)
        Me.toolMain.Name = "toolMain"
        Me.toolMain.ShowItemToolTips = False
        Me.toolMain.Size = New System.Drawing.Size(948, 25)
        Me.toolMain.TabIndex = 31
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
        'stateMain
        '
        Me.stateMain.Location = New System.Drawing.Point(0, 640)
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Size = New System.Drawing.Size(948, 22)
        Me.stateMain.TabIndex = 32
        '
        'cmenu
        '
        Me.cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lmenuAnaly, Me.ToolStripSeparator13, Me.lmenuNew, Me.lmenuNew2, Me.ToolStripSeparator14, Me.lmenuClass, Me.lmenuClass2, Me.ToolStripSeparator15, Me.lmenuRang, Me.ToolStripSeparator16, Me.lmenuOption, Me.ToolStripSeparator17, Me.lmenuRefresh, Me.lmenuExport, Me.ToolStripSeparator12, Me.lmenuProp, Me.ToolStripSeparator8, Me.lmenuHelp})
        Me.cmenu.Name = "cMenu"
        Me.cmenu.Size = New System.Drawing.Size(227, 288)
        '
        'lmenuAnaly
        '
        Me.lmenuAnaly.Enabled = False
        Me.lmenuAnaly.Name = "lmenuAnaly"
        Me.lmenuAnaly.Size = New System.Drawing.Size(226, 22)
        Me.lmenuAnaly.Text = "통계 표시(&S)..."
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuNew
        '
        Me.lmenuNew.Name = "lmenuNew"
        Me.lmenuNew.Size = New System.Drawing.Size(226, 22)
        Me.lmenuNew.Text = "새 범위(&P)..."
        '
        'lmenuNew2
        '
        Me.lmenuNew2.Enabled = False
        Me.lmenuNew2.Name = "lmenuNew2"
        Me.lmenuNew2.Size = New System.Drawing.Size(226, 22)
        Me.lmenuNew2.Text = "새 멀티캐스트 범위(&M)..."
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuClass
        '
        Me.lmenuClass.Enabled = False
        Me.lmenuClass.Name = "lmenuClass"
        Me.lmenuClass.Size = New System.Drawing.Size(226, 22)
        Me.lmenuClass.Text = "사용자 클래스 정의(&N)..."
        '
        'lmenuClass2
        '
        Me.lmenuClass2.Enabled = False
        Me.lmenuClass2.Name = "lmenuClass2"
        Me.lmenuClass2.Size = New System.Drawing.Size(226, 22)
        Me.lmenuClass2.Text = "공급업체 클래스 정의(&C)..."
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuRang
        '
        Me.lmenuRang.Enabled = False
        Me.lmenuRang.Name = "lmenuRang"
        Me.lmenuRang.Size = New System.Drawing.Size(226, 22)
        Me.lmenuRang.Text = "모든 범위를 조정(&A)..."
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuOption
        '
        Me.lmenuOption.Enabled = False
        Me.lmenuOption.Name = "lmenuOption"
        Me.lmenuOption.Size = New System.Drawing.Size(226, 22)
        Me.lmenuOption.Text = "미리 정의된 옵션 설정(&E)..."
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuRefresh
        '
        Me.lmenuRefresh.Enabled = False
        Me.lmenuRefresh.Name = "lmenuRefresh"
        Me.lmenuRefresh.Size = New System.Drawing.Size(226, 22)
        Me.lmenuRefresh.Text = "새로 고침(&F)"
        '
        'lmenuExport
        '
        Me.lmenuExport.Enabled = False
        Me.lmenuExport.Name = "lmenuExport"
        Me.lmenuExport.Size = New System.Drawing.Size(226, 22)
        Me.lmenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuProp
        '
        Me.lmenuProp.Enabled = False
        Me.lmenuProp.Name = "lmenuProp"
        Me.lmenuProp.Size = New System.Drawing.Size(226, 22)
        Me.lmenuProp.Text = "속성(&P)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(223, 6)
        '
        'lmenuHelp
        '
        Me.lmenuHelp.Enabled = False
        Me.lmenuHelp.Name = "lmenuHelp"
        Me.lmenuHelp.Size = New System.Drawing.Size(226, 22)
        Me.lmenuHelp.Text = "도움말(&H)"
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
        Me.spMain.Panel2.Controls.Add(Me.lvLevel5)
        Me.spMain.Panel2.Controls.Add(Me.panSubEtc)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel4D)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel4B)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel4A)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel4E)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel3C)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel3B)
        Me.spMain.Panel2.Controls.Add(Me.lvlevel3A)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel2)
        Me.spMain.Size = New System.Drawing.Size(948, 591)
        Me.spMain.SplitterDistance = 179
        Me.spMain.TabIndex = 34
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgList
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        nodOption4.ImageIndex = 3
        nodOption4.Name = "nodOption4"
        nodOption4.SelectedImageIndex = 3
        nodOption4.Text = "서버 옵션"
        nodAlow4.ImageIndex = 5
        nodAlow4.Name = "nodAlow4"
        nodAlow4.SelectedImageIndex = 5
        nodAlow4.Text = "허용"
        nodDeny4.ImageIndex = 6
        nodDeny4.Name = "nodDeny4"
        nodDeny4.SelectedImageIndex = 6
        nodDeny4.Text = "거부"
        nodFilter4.ImageIndex = 4
        nodFilter4.Name = "nodFilter4"
        nodFilter4.SelectedImageIndex = 4
        nodFilter4.Text = "필터"
        nodIPv4.ImageIndex = 2
        nodIPv4.Name = "nodIPv4"
        nodIPv4.SelectedImageIndex = 2
        nodIPv4.Text = "IPv4"
        nodOption6.ImageIndex = 3
        nodOption6.Name = "nodOption6"
        nodOption6.SelectedImageIndex = 3
        nodOption6.Text = "서버 옵션"
        nodIPv6.ImageIndex = 2
        nodIPv6.Name = "nodIPv6"
        nodIPv6.SelectedImageIndex = 2
        nodIPv6.Text = "IPv6"
        nodICQAServer.ImageIndex = 1
        nodICQAServer.Name = "nodICQAServer"
        nodICQAServer.SelectedImageIndex = 1
        nodICQAServer.Text = "ICQAServer"
        nodDHCP.ImageIndex = 0
        nodDHCP.Name = "nodDHCP"
        nodDHCP.SelectedImageIndex = 0
        nodDHCP.StateImageKey = "(없음)"
        nodDHCP.Text = "DHCP"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {nodDHCP})
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.ShowLines = False
        Me.tvLeft.ShowRootLines = False
        Me.tvLeft.Size = New System.Drawing.Size(179, 591)
        Me.tvLeft.StateImageList = Me.imgList
        Me.tvLeft.TabIndex = 0
        '
        'lvLevel5
        '
        Me.lvLevel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel5.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL5})
        Me.lvLevel5.Location = New System.Drawing.Point(200, 517)
        Me.lvLevel5.MultiSelect = False
        Me.lvLevel5.Name = "lvLevel5"
        Me.lvLevel5.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel5.SmallImageList = Me.imgList
        Me.lvLevel5.TabIndex = 87
        Me.lvLevel5.UseCompatibleStateImageBehavior = False
        Me.lvLevel5.View = System.Windows.Forms.View.Details
        Me.lvLevel5.Visible = False
        '
        'colL5
        '
        Me.colL5.Text = "예약"
        Me.colL5.Width = 200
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
        'lvLevel4D
        '
        Me.lvLevel4D.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel4D.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL4D1, Me.colL4D2, Me.colL4D3, Me.colL4D4})
        Me.lvLevel4D.Location = New System.Drawing.Point(28, 440)
        Me.lvLevel4D.MultiSelect = False
        Me.lvLevel4D.Name = "lvLevel4D"
        Me.lvLevel4D.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel4D.SmallImageList = Me.imgList
        Me.lvLevel4D.TabIndex = 85
        Me.lvLevel4D.UseCompatibleStateImageBehavior = False
        Me.lvLevel4D.View = System.Windows.Forms.View.Details
        Me.lvLevel4D.Visible = False
        '
        'colL4D1
        '
        Me.colL4D1.Text = "옵션 이름"
        Me.colL4D1.Width = 200
        '
        'colL4D2
        '
        Me.colL4D2.Text = "공급업체"
        Me.colL4D2.Width = 100
        '
        'colL4D3
        '
        Me.colL4D3.Text = "값"
        Me.colL4D3.Width = 200
        '
        'colL4D4
        '
        Me.colL4D4.Text = "클래스"
        '
        'lvLevel4B
        '
        Me.lvLevel4B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel4B.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL4B1, Me.colL4B2, Me.colL4B3, Me.colL4B4, Me.colL4B5, Me.colL4B6, Me.colL4B7, Me.colL4B8, Me.colL4B9})
        Me.lvLevel4B.Location = New System.Drawing.Point(28, 374)
        Me.lvLevel4B.MultiSelect = False
        Me.lvLevel4B.Name = "lvLevel4B"
        Me.lvLevel4B.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel4B.SmallImageList = Me.imgList
        Me.lvLevel4B.TabIndex = 84
        Me.lvLevel4B.UseCompatibleStateImageBehavior = False
        Me.lvLevel4B.View = System.Windows.Forms.View.Details
        Me.lvLevel4B.Visible = False
        '
        'colL4B1
        '
        Me.colL4B1.Text = "클라이언트 IP 주소"
        Me.colL4B1.Width = 150
        '
        'colL4B2
        '
        Me.colL4B2.Text = "이름"
        Me.colL4B2.Width = 150
        '
        'colL4B3
        '
        Me.colL4B3.Text = "임대 만료"
        Me.colL4B3.Width = 200
        '
        'colL4B4
        '
        Me.colL4B4.Text = "종류"
        '
        'colL4B5
        '
        Me.colL4B5.Text = "고유 ID"
        '
        'colL4B6
        '
        Me.colL4B6.Text = "설명"
        '
        'colL4B7
        '
        Me.colL4B7.Text = "네트워크 액세스 보호"
        '
        'colL4B8
        '
        Me.colL4B8.Text = "테스트 기간 만료"
        '
        'colL4B9
        '
        Me.colL4B9.Text = "필터 프로필"
        '
        'lvLevel4A
        '
        Me.lvLevel4A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel4A.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL4A1, Me.colL4A2, Me.colL4A3})
        Me.lvLevel4A.Location = New System.Drawing.Point(28, 308)
        Me.lvLevel4A.MultiSelect = False
        Me.lvLevel4A.Name = "lvLevel4A"
        Me.lvLevel4A.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel4A.SmallImageList = Me.imgList
        Me.lvLevel4A.TabIndex = 83
        Me.lvLevel4A.UseCompatibleStateImageBehavior = False
        Me.lvLevel4A.View = System.Windows.Forms.View.Details
        Me.lvLevel4A.Visible = False
        '
        'colL4A1
        '
        Me.colL4A1.Text = "시작 IP 주소"
        Me.colL4A1.Width = 200
        '
        'colL4A2
        '
        Me.colL4A2.Text = "끝 IP 주소"
        Me.colL4A2.Width = 200
        '
        'colL4A3
        '
        Me.colL4A3.Text = "설명"
        Me.colL4A3.Width = 200
        '
        'lvLevel4E
        '
        Me.lvLevel4E.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel4E.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL4E1, Me.colL4E2})
        Me.lvLevel4E.Location = New System.Drawing.Point(28, 517)
        Me.lvLevel4E.MultiSelect = False
        Me.lvLevel4E.Name = "lvLevel4E"
        Me.lvLevel4E.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel4E.SmallImageList = Me.imgList
        Me.lvLevel4E.TabIndex = 82
        Me.lvLevel4E.UseCompatibleStateImageBehavior = False
        Me.lvLevel4E.View = System.Windows.Forms.View.Details
        Me.lvLevel4E.Visible = False
        '
        'colL4E1
        '
        Me.colL4E1.Text = "MAC 주소"
        Me.colL4E1.Width = 200
        '
        'colL4E2
        '
        Me.colL4E2.Text = "설명"
        Me.colL4E2.Width = 200
        '
        'lvLevel3C
        '
        Me.lvLevel3C.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel3C.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL3C1, Me.colL3C2})
        Me.lvLevel3C.Location = New System.Drawing.Point(28, 227)
        Me.lvLevel3C.MultiSelect = False
        Me.lvLevel3C.Name = "lvLevel3C"
        Me.lvLevel3C.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel3C.SmallImageList = Me.imgList
        Me.lvLevel3C.TabIndex = 81
        Me.lvLevel3C.UseCompatibleStateImageBehavior = False
        Me.lvLevel3C.View = System.Windows.Forms.View.Details
        Me.lvLevel3C.Visible = False
        '
        'colL3C1
        '
        Me.colL3C1.Text = "필터 유형"
        Me.colL3C1.Width = 100
        '
        'colL3C2
        '
        Me.colL3C2.Text = "설명"
        Me.colL3C2.Width = 300
        '
        'lvLevel3B
        '
        Me.lvLevel3B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel3B.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL3B1, Me.colL3B2, Me.colL3B3, Me.colL3B4})
        Me.lvLevel3B.Location = New System.Drawing.Point(28, 161)
        Me.lvLevel3B.MultiSelect = False
        Me.lvLevel3B.Name = "lvLevel3B"
        Me.lvLevel3B.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel3B.SmallImageList = Me.imgList
        Me.lvLevel3B.TabIndex = 80
        Me.lvLevel3B.UseCompatibleStateImageBehavior = False
        Me.lvLevel3B.View = System.Windows.Forms.View.Details
        Me.lvLevel3B.Visible = False
        '
        'colL3B1
        '
        Me.colL3B1.Text = "옵션 이름"
        Me.colL3B1.Width = 200
        '
        'colL3B2
        '
        Me.colL3B2.Text = "공급업체"
        Me.colL3B2.Width = 100
        '
        'colL3B3
        '
        Me.colL3B3.Text = "값"
        Me.colL3B3.Width = 100
        '
        'colL3B4
        '
        Me.colL3B4.Text = "클래스"
        Me.colL3B4.Width = 100
        '
        'lvlevel3A
        '
        Me.lvlevel3A.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlevel3A.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL3A1})
        Me.lvlevel3A.Location = New System.Drawing.Point(28, 95)
        Me.lvlevel3A.MultiSelect = False
        Me.lvlevel3A.Name = "lvlevel3A"
        Me.lvlevel3A.Size = New System.Drawing.Size(149, 60)
        Me.lvlevel3A.SmallImageList = Me.imgList
        Me.lvlevel3A.TabIndex = 79
        Me.lvlevel3A.UseCompatibleStateImageBehavior = False
        Me.lvlevel3A.View = System.Windows.Forms.View.Details
        Me.lvlevel3A.Visible = False
        '
        'colL3A1
        '
        Me.colL3A1.Text = "범위의 내용"
        Me.colL3A1.Width = 200
        '
        'lvLevel2
        '
        Me.lvLevel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL2A, Me.colL2B, Me.colL2C})
        Me.lvLevel2.Location = New System.Drawing.Point(28, 15)
        Me.lvLevel2.MultiSelect = False
        Me.lvLevel2.Name = "lvLevel2"
        Me.lvLevel2.Size = New System.Drawing.Size(149, 60)
        Me.lvLevel2.SmallImageList = Me.imgList
        Me.lvLevel2.TabIndex = 78
        Me.lvLevel2.UseCompatibleStateImageBehavior = False
        Me.lvLevel2.View = System.Windows.Forms.View.Details
        Me.lvLevel2.Visible = False
        '
        'colL2A
        '
        Me.colL2A.Text = "DHCP 서버의 내용"
        Me.colL2A.Width = 200
        '
        'colL2B
        '
        Me.colL2B.Text = "상태"
        Me.colL2B.Width = 100
        '
        'colL2C
        '
        Me.colL2C.Text = "설명"
        Me.colL2C.Width = 100
        '
        'dmenu
        '
        Me.dmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmenuAnaly, Me.ToolStripSeparator18, Me.dmenuHigh, Me.ToolStripSeparator19, Me.dmenuCustom, Me.ToolStripSeparator20, Me.dmenuActive, Me.ToolStripSeparator21, Me.dmenuView, Me.ToolStripSeparator22, Me.dmenuDel, Me.dmenuRefresh, Me.dmenuExport, Me.ToolStripSeparator23, Me.dmenuProp, Me.ToolStripSeparator24, Me.dmenuHelp})
        Me.dmenu.Name = "cMenu"
        Me.dmenu.Size = New System.Drawing.Size(182, 266)
        '
        'dmenuAnaly
        '
        Me.dmenuAnaly.Enabled = False
        Me.dmenuAnaly.Name = "dmenuAnaly"
        Me.dmenuAnaly.Size = New System.Drawing.Size(181, 22)
        Me.dmenuAnaly.Text = "통계 표시(&S)..."
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuHigh
        '
        Me.dmenuHigh.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.dmenuHigh.Enabled = False
        Me.dmenuHigh.Name = "dmenuHigh"
        Me.dmenuHigh.Size = New System.Drawing.Size(181, 22)
        Me.dmenuHigh.Text = "고급(&A)..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(128, 22)
        Me.ToolStripMenuItem2.Text = "고급 조정"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuCustom
        '
        Me.dmenuCustom.Enabled = False
        Me.dmenuCustom.Name = "dmenuCustom"
        Me.dmenuCustom.Size = New System.Drawing.Size(181, 22)
        Me.dmenuCustom.Text = "조정(&C)..."
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuActive
        '
        Me.dmenuActive.Name = "dmenuActive"
        Me.dmenuActive.Size = New System.Drawing.Size(181, 22)
        Me.dmenuActive.Text = "비활성화(&E)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuView
        '
        Me.dmenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.dmenuView.Enabled = False
        Me.dmenuView.Name = "dmenuView"
        Me.dmenuView.Size = New System.Drawing.Size(181, 22)
        Me.dmenuView.Text = "보기(&V)"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(140, 22)
        Me.ToolStripMenuItem1.Text = "열추가 삭제"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuDel
        '
        Me.dmenuDel.Name = "dmenuDel"
        Me.dmenuDel.Size = New System.Drawing.Size(181, 22)
        Me.dmenuDel.Text = "삭제(&D)"
        '
        'dmenuRefresh
        '
        Me.dmenuRefresh.Enabled = False
        Me.dmenuRefresh.Name = "dmenuRefresh"
        Me.dmenuRefresh.Size = New System.Drawing.Size(181, 22)
        Me.dmenuRefresh.Text = "새로 고침(&F)"
        '
        'dmenuExport
        '
        Me.dmenuExport.Enabled = False
        Me.dmenuExport.Name = "dmenuExport"
        Me.dmenuExport.Size = New System.Drawing.Size(181, 22)
        Me.dmenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(178, 6)
        '
        'dmenuProp
        '
        Me.dmenuProp.Name = "dmenuProp"
        Me.dmenuProp.Size = New System.Drawing.Size(181, 22)
        Me.dmenuProp.Text = "속성(&P)"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(178, 6)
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
        Me.emenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.emenuRang, Me.ToolStripSeparator26, Me.emenuRefresh, Me.emenuExport, Me.ToolStripSeparator31, Me.emenuHelp})
        Me.emenu.Name = "cMenu"
        Me.emenu.Size = New System.Drawing.Size(203, 104)
        '
        'emenuRang
        '
        Me.emenuRang.Name = "emenuRang"
        Me.emenuRang.Size = New System.Drawing.Size(202, 22)
        Me.emenuRang.Text = "새 제외 주소 범위(&X)..."
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(199, 6)
        '
        'emenuRefresh
        '
        Me.emenuRefresh.Enabled = False
        Me.emenuRefresh.Name = "emenuRefresh"
        Me.emenuRefresh.Size = New System.Drawing.Size(202, 22)
        Me.emenuRefresh.Text = "새로 고침(&F)"
        '
        'emenuExport
        '
        Me.emenuExport.Enabled = False
        Me.emenuExport.Name = "emenuExport"
        Me.emenuExport.Size = New System.Drawing.Size(202, 22)
        Me.emenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator31
        '
        Me.ToolStripSeparator31.Name = "ToolStripSeparator31"
        Me.ToolStripSeparator31.Size = New System.Drawing.Size(199, 6)
        '
        'emenuHelp
        '
        Me.emenuHelp.Enabled = False
        Me.emenuHelp.Name = "emenuHelp"
        Me.emenuHelp.Size = New System.Drawing.Size(202, 22)
        Me.emenuHelp.Text = "도움말(&H)"
        '
        'fmenu
        '
        Me.fmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fmenuFilter, Me.fmenuUse, Me.fmenuUseNot, Me.ToolStripSeparator25, Me.fmenuRefresh, Me.fmenuExport, Me.ToolStripSeparator27, Me.fmenuHelp})
        Me.fmenu.Name = "cMenu"
        Me.fmenu.Size = New System.Drawing.Size(182, 148)
        '
        'fmenuFilter
        '
        Me.fmenuFilter.Name = "fmenuFilter"
        Me.fmenuFilter.Size = New System.Drawing.Size(181, 22)
        Me.fmenuFilter.Text = "새 필터(&N)..."
        '
        'fmenuUse
        '
        Me.fmenuUse.Enabled = False
        Me.fmenuUse.Name = "fmenuUse"
        Me.fmenuUse.Size = New System.Drawing.Size(181, 22)
        Me.fmenuUse.Text = "사용(&E)"
        '
        'fmenuUseNot
        '
        Me.fmenuUseNot.Enabled = False
        Me.fmenuUseNot.Name = "fmenuUseNot"
        Me.fmenuUseNot.Size = New System.Drawing.Size(181, 22)
        Me.fmenuUseNot.Text = "사용 안 함(&D)"
        Me.fmenuUseNot.Visible = False
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(178, 6)
        '
        'fmenuRefresh
        '
        Me.fmenuRefresh.Enabled = False
        Me.fmenuRefresh.Name = "fmenuRefresh"
        Me.fmenuRefresh.Size = New System.Drawing.Size(181, 22)
        Me.fmenuRefresh.Text = "새로 고침(&F)"
        '
        'fmenuExport
        '
        Me.fmenuExport.Enabled = False
        Me.fmenuExport.Name = "fmenuExport"
        Me.fmenuExport.Size = New System.Drawing.Size(181, 22)
        Me.fmenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(178, 6)
        '
        'fmenuHelp
        '
        Me.fmenuHelp.Enabled = False
        Me.fmenuHelp.Name = "fmenuHelp"
        Me.fmenuHelp.Size = New System.Drawing.Size(181, 22)
        Me.fmenuHelp.Text = "도움말(&H)"
        '
        'gmenu
        '
        Me.gmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.gmenuDel, Me.gmenuRefresh, Me.ToolStripSeparator29, Me.gmenuHelp})
        Me.gmenu.Name = "cMenu"
        Me.gmenu.Size = New System.Drawing.Size(146, 76)
        '
        'gmenuDel
        '
        Me.gmenuDel.Name = "gmenuDel"
        Me.gmenuDel.Size = New System.Drawing.Size(145, 22)
        Me.gmenuDel.Text = "삭제(&D)"
        '
        'gmenuRefresh
        '
        Me.gmenuRefresh.Enabled = False
        Me.gmenuRefresh.Name = "gmenuRefresh"
        Me.gmenuRefresh.Size = New System.Drawing.Size(145, 22)
        Me.gmenuRefresh.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(142, 6)
        '
        'gmenuHelp
        '
        Me.gmenuHelp.Enabled = False
        Me.gmenuHelp.Name = "gmenuHelp"
        Me.gmenuHelp.Size = New System.Drawing.Size(145, 22)
        Me.gmenuHelp.Text = "도움말(&H)"
        '
        'hmenu
        '
        Me.hmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.hmenuEdit, Me.hmenuMove, Me.ToolStripSeparator30, Me.hmenuDel, Me.hmenuRefresh, Me.ToolStripSeparator28, Me.ToolStripMenuItem5})
        Me.hmenu.Name = "cMenu"
        Me.hmenu.Size = New System.Drawing.Size(174, 126)
        '
        'hmenuEdit
        '
        Me.hmenuEdit.Name = "hmenuEdit"
        Me.hmenuEdit.Size = New System.Drawing.Size(173, 22)
        Me.hmenuEdit.Text = "필터 편집(&E)"
        '
        'hmenuMove
        '
        Me.hmenuMove.Name = "hmenuMove"
        Me.hmenuMove.Size = New System.Drawing.Size(173, 22)
        Me.hmenuMove.Text = "허용으로 이동(&M)"
        '
        'ToolStripSeparator30
        '
        Me.ToolStripSeparator30.Name = "ToolStripSeparator30"
        Me.ToolStripSeparator30.Size = New System.Drawing.Size(170, 6)
        '
        'hmenuDel
        '
        Me.hmenuDel.Name = "hmenuDel"
        Me.hmenuDel.Size = New System.Drawing.Size(173, 22)
        Me.hmenuDel.Text = "삭제(&D)"
        '
        'hmenuRefresh
        '
        Me.hmenuRefresh.Enabled = False
        Me.hmenuRefresh.Name = "hmenuRefresh"
        Me.hmenuRefresh.Size = New System.Drawing.Size(173, 22)
        Me.hmenuRefresh.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(170, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Enabled = False
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(173, 22)
        Me.ToolStripMenuItem5.Text = "도움말(&H)"
        '
        'imenu
        '
        Me.imenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.imenuOption, Me.ToolStripSeparator34, Me.imenuView, Me.ToolStripSeparator32, Me.imenuRefreash, Me.imenuExport, Me.ToolStripSeparator33, Me.imenuHelp})
        Me.imenu.Name = "cMenu"
        Me.imenu.Size = New System.Drawing.Size(182, 132)
        '
        'imenuOption
        '
        Me.imenuOption.Name = "imenuOption"
        Me.imenuOption.Size = New System.Drawing.Size(181, 22)
        Me.imenuOption.Text = "옵션 구성(&C)..."
        '
        'ToolStripSeparator34
        '
        Me.ToolStripSeparator34.Name = "ToolStripSeparator34"
        Me.ToolStripSeparator34.Size = New System.Drawing.Size(178, 6)
        '
        'imenuView
        '
        Me.imenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3})
        Me.imenuView.Enabled = False
        Me.imenuView.Name = "imenuView"
        Me.imenuView.Size = New System.Drawing.Size(181, 22)
        Me.imenuView.Text = "보기(&V)"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem3.Text = "ToolStripMenuItem3"
        '
        'ToolStripSeparator32
        '
        Me.ToolStripSeparator32.Name = "ToolStripSeparator32"
        Me.ToolStripSeparator32.Size = New System.Drawing.Size(178, 6)
        '
        'imenuRefreash
        '
        Me.imenuRefreash.Enabled = False
        Me.imenuRefreash.Name = "imenuRefreash"
        Me.imenuRefreash.Size = New System.Drawing.Size(181, 22)
        Me.imenuRefreash.Text = "새로 고침(&F)"
        '
        'imenuExport
        '
        Me.imenuExport.Enabled = False
        Me.imenuExport.Name = "imenuExport"
        Me.imenuExport.Size = New System.Drawing.Size(181, 22)
        Me.imenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator33
        '
        Me.ToolStripSeparator33.Name = "ToolStripSeparator33"
        Me.ToolStripSeparator33.Size = New System.Drawing.Size(178, 6)
        '
        'imenuHelp
        '
        Me.imenuHelp.Enabled = False
        Me.imenuHelp.Name = "imenuHelp"
        Me.imenuHelp.Size = New System.Drawing.Size(181, 22)
        Me.imenuHelp.Text = "도움말(&H)"
        '
        'jmenu
        '
        Me.jmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.jmenuProm, Me.ToolStripSeparator35, Me.jmenuView, Me.ToolStripSeparator36, Me.jmenuRefreash, Me.ToolStripSeparator37, Me.jmenuHelp})
        Me.jmenu.Name = "cMenu"
        Me.jmenu.Size = New System.Drawing.Size(147, 110)
        '
        'jmenuProm
        '
        Me.jmenuProm.Name = "jmenuProm"
        Me.jmenuProm.Size = New System.Drawing.Size(146, 22)
        Me.jmenuProm.Text = "새 예약(&R)..."
        '
        'ToolStripSeparator35
        '
        Me.ToolStripSeparator35.Name = "ToolStripSeparator35"
        Me.ToolStripSeparator35.Size = New System.Drawing.Size(143, 6)
        '
        'jmenuView
        '
        Me.jmenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7})
        Me.jmenuView.Enabled = False
        Me.jmenuView.Name = "jmenuView"
        Me.jmenuView.Size = New System.Drawing.Size(146, 22)
        Me.jmenuView.Text = "보기(&V)"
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
        Me.ToolStripSeparator36.Size = New System.Drawing.Size(143, 6)
        '
        'jmenuRefreash
        '
        Me.jmenuRefreash.Enabled = False
        Me.jmenuRefreash.Name = "jmenuRefreash"
        Me.jmenuRefreash.Size = New System.Drawing.Size(146, 22)
        Me.jmenuRefreash.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator37
        '
        Me.ToolStripSeparator37.Name = "ToolStripSeparator37"
        Me.ToolStripSeparator37.Size = New System.Drawing.Size(143, 6)
        '
        'jmenuHelp
        '
        Me.jmenuHelp.Enabled = False
        Me.jmenuHelp.Name = "jmenuHelp"
        Me.jmenuHelp.Size = New System.Drawing.Size(146, 22)
        Me.jmenuHelp.Text = "도움말(&H)"
        '
        'kmenu
        '
        Me.kmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.kmenuOption, Me.ToolStripSeparator38, Me.kmenuView, Me.ToolStripSeparator39, Me.kmenuDel, Me.kmenuRefreash, Me.kmenuExport, Me.ToolStripSeparator40, Me.kmenuProp, Me.ToolStripSeparator41, Me.kmenuHelp})
        Me.kmenu.Name = "cMenu"
        Me.kmenu.Size = New System.Drawing.Size(182, 182)
        '
        'kmenuOption
        '
        Me.kmenuOption.Enabled = False
        Me.kmenuOption.Name = "kmenuOption"
        Me.kmenuOption.Size = New System.Drawing.Size(181, 22)
        Me.kmenuOption.Text = "옵션 구성(&C)..."
        '
        'ToolStripSeparator38
        '
        Me.ToolStripSeparator38.Name = "ToolStripSeparator38"
        Me.ToolStripSeparator38.Size = New System.Drawing.Size(178, 6)
        '
        'kmenuView
        '
        Me.kmenuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8})
        Me.kmenuView.Enabled = False
        Me.kmenuView.Name = "kmenuView"
        Me.kmenuView.Size = New System.Drawing.Size(181, 22)
        Me.kmenuView.Text = "보기(&V)"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(188, 22)
        Me.ToolStripMenuItem8.Text = "ToolStripMenuItem3"
        '
        'ToolStripSeparator39
        '
        Me.ToolStripSeparator39.Name = "ToolStripSeparator39"
        Me.ToolStripSeparator39.Size = New System.Drawing.Size(178, 6)
        '
        'kmenuDel
        '
        Me.kmenuDel.Name = "kmenuDel"
        Me.kmenuDel.Size = New System.Drawing.Size(181, 22)
        Me.kmenuDel.Text = "삭제(&D)"
        '
        'kmenuRefreash
        '
        Me.kmenuRefreash.Enabled = False
        Me.kmenuRefreash.Name = "kmenuRefreash"
        Me.kmenuRefreash.Size = New System.Drawing.Size(181, 22)
        Me.kmenuRefreash.Text = "새로 고침(&F)"
        '
        'kmenuExport
        '
        Me.kmenuExport.Enabled = False
        Me.kmenuExport.Name = "kmenuExport"
        Me.kmenuExport.Size = New System.Drawing.Size(181, 22)
        Me.kmenuExport.Text = "목록 내보내기(&L)..."
        '
        'ToolStripSeparator40
        '
        Me.ToolStripSeparator40.Name = "ToolStripSeparator40"
        Me.ToolStripSeparator40.Size = New System.Drawing.Size(178, 6)
        '
        'kmenuProp
        '
        Me.kmenuProp.Name = "kmenuProp"
        Me.kmenuProp.Size = New System.Drawing.Size(181, 22)
        Me.kmenuProp.Text = "속성(&P)..."
        '
        'ToolStripSeparator41
        '
        Me.ToolStripSeparator41.Name = "ToolStripSeparator41"
        Me.ToolStripSeparator41.Size = New System.Drawing.Size(178, 6)
        '
        'kmenuHelp
        '
        Me.kmenuHelp.Enabled = False
        Me.kmenuHelp.Name = "kmenuHelp"
        Me.kmenuHelp.Size = New System.Drawing.Size(181, 22)
        Me.kmenuHelp.Text = "도움말(&H)"
        '
        'Mmenu
        '
        Me.Mmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MmenuDel, Me.MmenuRefreash, Me.ToolStripSeparator42, Me.MmenuProp, Me.ToolStripSeparator43, Me.MmenuHelp})
        Me.Mmenu.Name = "cMenu"
        Me.Mmenu.Size = New System.Drawing.Size(153, 126)
        '
        'MmenuDel
        '
        Me.MmenuDel.Name = "MmenuDel"
        Me.MmenuDel.Size = New System.Drawing.Size(152, 22)
        Me.MmenuDel.Text = "삭제(&D)"
        '
        'MmenuRefreash
        '
        Me.MmenuRefreash.Enabled = False
        Me.MmenuRefreash.Name = "MmenuRefreash"
        Me.MmenuRefreash.Size = New System.Drawing.Size(152, 22)
        Me.MmenuRefreash.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator42
        '
        Me.ToolStripSeparator42.Name = "ToolStripSeparator42"
        Me.ToolStripSeparator42.Size = New System.Drawing.Size(149, 6)
        '
        'MmenuProp
        '
        Me.MmenuProp.Name = "MmenuProp"
        Me.MmenuProp.Size = New System.Drawing.Size(152, 22)
        Me.MmenuProp.Text = "속성(&P)"
        '
        'ToolStripSeparator43
        '
        Me.ToolStripSeparator43.Name = "ToolStripSeparator43"
        Me.ToolStripSeparator43.Size = New System.Drawing.Size(149, 6)
        '
        'MmenuHelp
        '
        Me.MmenuHelp.Enabled = False
        Me.MmenuHelp.Name = "MmenuHelp"
        Me.MmenuHelp.Size = New System.Drawing.Size(152, 22)
        Me.MmenuHelp.Text = "도움말(&H)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(948, 662)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.stateMain)
        Me.Controls.Add(Me.toolMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "DHCP"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.toolMain.ResumeLayout(False)
        Me.toolMain.PerformLayout()
        Me.cmenu.ResumeLayout(False)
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
        Me.hmenu.ResumeLayout(False)
        Me.imenu.ResumeLayout(False)
        Me.jmenu.ResumeLayout(False)
        Me.kmenu.ResumeLayout(False)
        Me.Mmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
