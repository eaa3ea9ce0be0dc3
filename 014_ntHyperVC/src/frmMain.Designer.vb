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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VALRIFENServer", 1, 1)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hyper-V 관리자", 0, 0, New System.Windows.Forms.TreeNode() {TreeNode1})
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.stateMain = New System.Windows.Forms.StatusStrip()
        Me.toolMain = New System.Windows.Forms.ToolStrip()
        Me.tool1 = New System.Windows.Forms.ToolStripButton()
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionNewCom = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionNewHDD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionNewFDD = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionGet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionNet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionDiskEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionDiskCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionRefreash = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionNewWin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewUse = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindow = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindow1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindow2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWindow3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelp3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.tvLeft = New System.Windows.Forms.TreeView()
        Me.tpanSub = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panSub3M = New System.Windows.Forms.Panel()
        Me.lvLevel1 = New System.Windows.Forms.ListView()
        Me.colL2A = New System.Windows.Forms.ColumnHeader()
        Me.colL2B = New System.Windows.Forms.ColumnHeader()
        Me.colL2C = New System.Windows.Forms.ColumnHeader()
        Me.colL2D = New System.Windows.Forms.ColumnHeader()
        Me.colL2E = New System.Windows.Forms.ColumnHeader()
        Me.colL2F = New System.Windows.Forms.ColumnHeader()
        Me.colL2G = New System.Windows.Forms.ColumnHeader()
        Me.colL2H = New System.Windows.Forms.ColumnHeader()
        Me.panSub3U = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmenuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuNewCom = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuNewHDD = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuNewFDD = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuGet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmenuSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuNet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmenuDiskEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuDiskCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmenuStop = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenuRefreash = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmenuNewWin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dmenuCnn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuStart = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuSnap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmenuRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmenuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.emenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.emenuCnn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuOff = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuPause = New System.Windows.Forms.ToolStripMenuItem()
        Me.emenuReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuSnap = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.emenuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolMain.SuspendLayout()
        Me.mnuMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.tpanSub.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panSub3M.SuspendLayout()
        Me.panSub3U.SuspendLayout()
        Me.cmenu.SuspendLayout()
        Me.dmenu.SuspendLayout()
        Me.emenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "hyper00.png")
        Me.imgList.Images.SetKeyName(1, "hyper01.png")
        Me.imgList.Images.SetKeyName(2, "hyper02.png")
        '
        'stateMain
        '
        Me.stateMain.Location = New System.Drawing.Point(0, 672)
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Size = New System.Drawing.Size(990, 22)
        Me.stateMain.TabIndex = 40
        '
        'toolMain
        '
        Me.toolMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tool1})
        Me.toolMain.Location = New System.Drawing.Point(0, 24)
        Me.toolMain.Name = "toolMain"
        Me.toolMain.ShowItemToolTips = False
        Me.toolMain.Size = New System.Drawing.Size(990, 25)
        Me.toolMain.TabIndex = 39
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
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction, Me.mnuView, Me.mnuWindow, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(990, 24)
        Me.mnuMain.TabIndex = 38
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
        Me.mnuFileOption.Size = New System.Drawing.Size(124, 22)
        Me.mnuFileOption.Text = "옵션(&P)..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(121, 6)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(124, 22)
        Me.mnuFileClose.Text = "끝내기(&X)"
        '
        'mnuAction
        '
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionNew, Me.mnuActionGet, Me.ToolStripSeparator5, Me.mnuActionSet, Me.mnuActionNet, Me.ToolStripSeparator6, Me.mnuActionDiskEdit, Me.mnuActionDiskCheck, Me.ToolStripSeparator7, Me.mnuActionStop, Me.mnuActionDel, Me.mnuActionRefreash, Me.ToolStripSeparator8, Me.mnuActionNewWin, Me.ToolStripSeparator9, Me.mnuActionHelp})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionNew
        '
        Me.mnuActionNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionNewCom, Me.mnuActionNewHDD, Me.mnuActionNewFDD})
        Me.mnuActionNew.Name = "mnuActionNew"
        Me.mnuActionNew.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionNew.Text = "새로 만들기(&N)"
        '
        'mnuActionNewCom
        '
        Me.mnuActionNewCom.Name = "mnuActionNewCom"
        Me.mnuActionNewCom.Size = New System.Drawing.Size(175, 22)
        Me.mnuActionNewCom.Text = "가상 컴퓨터(&M)..."
        '
        'mnuActionNewHDD
        '
        Me.mnuActionNewHDD.Enabled = False
        Me.mnuActionNewHDD.Name = "mnuActionNewHDD"
        Me.mnuActionNewHDD.Size = New System.Drawing.Size(175, 22)
        Me.mnuActionNewHDD.Text = "하드 디스크(&H)..."
        '
        'mnuActionNewFDD
        '
        Me.mnuActionNewFDD.Enabled = False
        Me.mnuActionNewFDD.Name = "mnuActionNewFDD"
        Me.mnuActionNewFDD.Size = New System.Drawing.Size(175, 22)
        Me.mnuActionNewFDD.Text = "플로피 디스크(&F)..."
        '
        'mnuActionGet
        '
        Me.mnuActionGet.Enabled = False
        Me.mnuActionGet.Name = "mnuActionGet"
        Me.mnuActionGet.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionGet.Text = "가상 컴퓨터 가져오기(&C)..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(219, 6)
        '
        'mnuActionSet
        '
        Me.mnuActionSet.Name = "mnuActionSet"
        Me.mnuActionSet.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionSet.Text = "Hyper-V 설정(&Y)..."
        '
        'mnuActionNet
        '
        Me.mnuActionNet.Enabled = False
        Me.mnuActionNet.Name = "mnuActionNet"
        Me.mnuActionNet.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionNet.Text = "가상 네트워크 관리자(&K)..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(219, 6)
        '
        'mnuActionDiskEdit
        '
        Me.mnuActionDiskEdit.Enabled = False
        Me.mnuActionDiskEdit.Name = "mnuActionDiskEdit"
        Me.mnuActionDiskEdit.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionDiskEdit.Text = "디스크 편집(&S)..."
        '
        'mnuActionDiskCheck
        '
        Me.mnuActionDiskCheck.Enabled = False
        Me.mnuActionDiskCheck.Name = "mnuActionDiskCheck"
        Me.mnuActionDiskCheck.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionDiskCheck.Text = "디스크 검사(I)..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(219, 6)
        '
        'mnuActionStop
        '
        Me.mnuActionStop.Enabled = False
        Me.mnuActionStop.Name = "mnuActionStop"
        Me.mnuActionStop.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionStop.Text = "서비스 중지(&V)"
        '
        'mnuActionDel
        '
        Me.mnuActionDel.Enabled = False
        Me.mnuActionDel.Name = "mnuActionDel"
        Me.mnuActionDel.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionDel.Text = "서버 제거(&R)"
        '
        'mnuActionRefreash
        '
        Me.mnuActionRefreash.Enabled = False
        Me.mnuActionRefreash.Name = "mnuActionRefreash"
        Me.mnuActionRefreash.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionRefreash.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(219, 6)
        '
        'mnuActionNewWin
        '
        Me.mnuActionNewWin.Enabled = False
        Me.mnuActionNewWin.Name = "mnuActionNewWin"
        Me.mnuActionNewWin.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionNewWin.Text = "여기에서 창 새로 만들기(&W)"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(219, 6)
        '
        'mnuActionHelp
        '
        Me.mnuActionHelp.Enabled = False
        Me.mnuActionHelp.Name = "mnuActionHelp"
        Me.mnuActionHelp.Size = New System.Drawing.Size(222, 22)
        Me.mnuActionHelp.Text = "도움말(&H)"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewUse})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(59, 20)
        Me.mnuView.Text = "보기(&V)"
        '
        'mnuViewUse
        '
        Me.mnuViewUse.Enabled = False
        Me.mnuViewUse.Name = "mnuViewUse"
        Me.mnuViewUse.Size = New System.Drawing.Size(164, 22)
        Me.mnuViewUse.Text = "사용자 지정(&U)..."
        '
        'mnuWindow
        '
        Me.mnuWindow.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuWindow1, Me.mnuWindow2, Me.mnuWindow3})
        Me.mnuWindow.Name = "mnuWindow"
        Me.mnuWindow.Size = New System.Drawing.Size(49, 20)
        Me.mnuWindow.Text = "창(&W)"
        '
        'mnuWindow1
        '
        Me.mnuWindow1.Enabled = False
        Me.mnuWindow1.Name = "mnuWindow1"
        Me.mnuWindow1.Size = New System.Drawing.Size(192, 22)
        Me.mnuWindow1.Text = "계단식 배열(&C)"
        '
        'mnuWindow2
        '
        Me.mnuWindow2.Enabled = False
        Me.mnuWindow2.Name = "mnuWindow2"
        Me.mnuWindow2.Size = New System.Drawing.Size(192, 22)
        Me.mnuWindow2.Text = "가로 바둑판식 배열(&T)"
        '
        'mnuWindow3
        '
        Me.mnuWindow3.Enabled = False
        Me.mnuWindow3.Name = "mnuWindow3"
        Me.mnuWindow3.Size = New System.Drawing.Size(192, 22)
        Me.mnuWindow3.Text = "아이콘 정렬(&I)"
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
        Me.mnuHelp1.Size = New System.Drawing.Size(279, 22)
        Me.mnuHelp1.Text = "도움말 항목"
        '
        'mnuHelp2
        '
        Me.mnuHelp2.Enabled = False
        Me.mnuHelp2.Name = "mnuHelp2"
        Me.mnuHelp2.Size = New System.Drawing.Size(279, 22)
        Me.mnuHelp2.Text = "TechCenter 웹 사이트"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(276, 6)
        '
        'mnuHelp3
        '
        Me.mnuHelp3.Enabled = False
        Me.mnuHelp3.Name = "mnuHelp3"
        Me.mnuHelp3.Size = New System.Drawing.Size(279, 22)
        Me.mnuHelp3.Text = "Microsoft Management Console 정보"
        '
        'mnuHelp4
        '
        Me.mnuHelp4.Enabled = False
        Me.mnuHelp4.Name = "mnuHelp4"
        Me.mnuHelp4.Size = New System.Drawing.Size(279, 22)
        Me.mnuHelp4.Text = "Hyper-V 관리자 정보(&B)..."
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
        Me.spMain.Panel2.Controls.Add(Me.tpanSub)
        Me.spMain.Size = New System.Drawing.Size(990, 623)
        Me.spMain.SplitterDistance = 186
        Me.spMain.TabIndex = 41
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgList
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        TreeNode1.ImageIndex = 1
        TreeNode1.Name = "VALRIFENServer"
        TreeNode1.SelectedImageIndex = 1
        TreeNode1.Text = "VALRIFENServer"
        TreeNode2.ImageIndex = 0
        TreeNode2.Name = "Hyper-V 관리자"
        TreeNode2.SelectedImageIndex = 0
        TreeNode2.StateImageKey = "(없음)"
        TreeNode2.Text = "Hyper-V 관리자"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode2})
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.ShowLines = False
        Me.tvLeft.ShowRootLines = False
        Me.tvLeft.Size = New System.Drawing.Size(186, 623)
        Me.tvLeft.TabIndex = 0
        '
        'tpanSub
        '
        Me.tpanSub.ColumnCount = 1
        Me.tpanSub.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanSub.Controls.Add(Me.Panel1, 0, 3)
        Me.tpanSub.Controls.Add(Me.Label3, 0, 0)
        Me.tpanSub.Controls.Add(Me.panSub3M, 0, 1)
        Me.tpanSub.Controls.Add(Me.panSub3U, 0, 2)
        Me.tpanSub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpanSub.Location = New System.Drawing.Point(0, 0)
        Me.tpanSub.Name = "tpanSub"
        Me.tpanSub.RowCount = 4
        Me.tpanSub.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tpanSub.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanSub.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tpanSub.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tpanSub.Size = New System.Drawing.Size(800, 623)
        Me.tpanSub.TabIndex = 89
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 526)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(794, 94)
        Me.Panel1.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(11, 145)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(546, 23)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "설정 편집"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightGray
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(794, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "새 가상 컴퓨터"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(794, 20)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "가상 컴퓨터(&I)"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panSub3M
        '
        Me.panSub3M.Controls.Add(Me.lvLevel1)
        Me.panSub3M.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panSub3M.Location = New System.Drawing.Point(3, 23)
        Me.panSub3M.Name = "panSub3M"
        Me.panSub3M.Size = New System.Drawing.Size(794, 397)
        Me.panSub3M.TabIndex = 1
        '
        'lvLevel1
        '
        Me.lvLevel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL2A, Me.colL2B, Me.colL2C, Me.colL2D, Me.colL2E, Me.colL2F, Me.colL2G, Me.colL2H})
        Me.lvLevel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvLevel1.FullRowSelect = True
        Me.lvLevel1.Location = New System.Drawing.Point(0, 0)
        Me.lvLevel1.MultiSelect = False
        Me.lvLevel1.Name = "lvLevel1"
        Me.lvLevel1.Size = New System.Drawing.Size(794, 397)
        Me.lvLevel1.SmallImageList = Me.imgList
        Me.lvLevel1.TabIndex = 79
        Me.lvLevel1.UseCompatibleStateImageBehavior = False
        Me.lvLevel1.View = System.Windows.Forms.View.Details
        '
        'colL2A
        '
        Me.colL2A.Text = "이름"
        Me.colL2A.Width = 100
        '
        'colL2B
        '
        Me.colL2B.Text = "실행 상태"
        Me.colL2B.Width = 100
        '
        'colL2C
        '
        Me.colL2C.Text = "CPU 사용"
        '
        'colL2D
        '
        Me.colL2D.Text = "할당된 메모리"
        Me.colL2D.Width = 100
        '
        'colL2E
        '
        Me.colL2E.Text = "메모리 요구량"
        Me.colL2E.Width = 100
        '
        'colL2F
        '
        Me.colL2F.Text = "메모리 상태"
        Me.colL2F.Width = 100
        '
        'colL2G
        '
        Me.colL2G.Text = "작동 시간"
        Me.colL2G.Width = 100
        '
        'colL2H
        '
        Me.colL2H.Text = "상태"
        Me.colL2H.Width = 100
        '
        'panSub3U
        '
        Me.panSub3U.Controls.Add(Me.Label10)
        Me.panSub3U.Controls.Add(Me.Label5)
        Me.panSub3U.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panSub3U.Location = New System.Drawing.Point(3, 426)
        Me.panSub3U.Name = "panSub3U"
        Me.panSub3U.Size = New System.Drawing.Size(794, 94)
        Me.panSub3U.TabIndex = 2
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(546, 23)
        Me.Label10.TabIndex = 80
        Me.Label10.Text = "설정 편집"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightGray
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label5.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.Location = New System.Drawing.Point(0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(794, 23)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "스냅숏(&S)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cmenu
        '
        Me.cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmenuNew, Me.cmenuGet, Me.ToolStripSeparator10, Me.cmenuSet, Me.cmenuNet, Me.ToolStripSeparator11, Me.cmenuDiskEdit, Me.cmenuDiskCheck, Me.ToolStripSeparator12, Me.cmenuStop, Me.cmenuDel, Me.cmenuRefreash, Me.ToolStripSeparator13, Me.cmenuNewWin, Me.ToolStripSeparator14, Me.cmenuHelp})
        Me.cmenu.Name = "cMenu"
        Me.cmenu.Size = New System.Drawing.Size(223, 276)
        '
        'cmenuNew
        '
        Me.cmenuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmenuNewCom, Me.cmenuNewHDD, Me.cmenuNewFDD})
        Me.cmenuNew.Name = "cmenuNew"
        Me.cmenuNew.Size = New System.Drawing.Size(222, 22)
        Me.cmenuNew.Text = "새로 만들기(&N)"
        '
        'cmenuNewCom
        '
        Me.cmenuNewCom.Name = "cmenuNewCom"
        Me.cmenuNewCom.Size = New System.Drawing.Size(175, 22)
        Me.cmenuNewCom.Text = "가상 컴퓨터(&M)..."
        '
        'cmenuNewHDD
        '
        Me.cmenuNewHDD.Enabled = False
        Me.cmenuNewHDD.Name = "cmenuNewHDD"
        Me.cmenuNewHDD.Size = New System.Drawing.Size(175, 22)
        Me.cmenuNewHDD.Text = "하드 디스크(H)..."
        '
        'cmenuNewFDD
        '
        Me.cmenuNewFDD.Enabled = False
        Me.cmenuNewFDD.Name = "cmenuNewFDD"
        Me.cmenuNewFDD.Size = New System.Drawing.Size(175, 22)
        Me.cmenuNewFDD.Text = "플로피 디스크(&F)..."
        '
        'cmenuGet
        '
        Me.cmenuGet.Enabled = False
        Me.cmenuGet.Name = "cmenuGet"
        Me.cmenuGet.Size = New System.Drawing.Size(222, 22)
        Me.cmenuGet.Text = "가상 컴퓨터가져오기(&C)..."
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(219, 6)
        '
        'cmenuSet
        '
        Me.cmenuSet.Name = "cmenuSet"
        Me.cmenuSet.Size = New System.Drawing.Size(222, 22)
        Me.cmenuSet.Text = "Hyper-V 설정(&Y)..."
        '
        'cmenuNet
        '
        Me.cmenuNet.Enabled = False
        Me.cmenuNet.Name = "cmenuNet"
        Me.cmenuNet.Size = New System.Drawing.Size(222, 22)
        Me.cmenuNet.Text = "가상 네트워크 관리자(&K)..."
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(219, 6)
        '
        'cmenuDiskEdit
        '
        Me.cmenuDiskEdit.Enabled = False
        Me.cmenuDiskEdit.Name = "cmenuDiskEdit"
        Me.cmenuDiskEdit.Size = New System.Drawing.Size(222, 22)
        Me.cmenuDiskEdit.Text = "디스크 편집(&S)..."
        '
        'cmenuDiskCheck
        '
        Me.cmenuDiskCheck.Enabled = False
        Me.cmenuDiskCheck.Name = "cmenuDiskCheck"
        Me.cmenuDiskCheck.Size = New System.Drawing.Size(222, 22)
        Me.cmenuDiskCheck.Text = "디스크 검사(&I)..."
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(219, 6)
        '
        'cmenuStop
        '
        Me.cmenuStop.Enabled = False
        Me.cmenuStop.Name = "cmenuStop"
        Me.cmenuStop.Size = New System.Drawing.Size(222, 22)
        Me.cmenuStop.Text = "서비스 중지(&V)"
        '
        'cmenuDel
        '
        Me.cmenuDel.Enabled = False
        Me.cmenuDel.Name = "cmenuDel"
        Me.cmenuDel.Size = New System.Drawing.Size(222, 22)
        Me.cmenuDel.Text = "서버 제거(&R)"
        '
        'cmenuRefreash
        '
        Me.cmenuRefreash.Enabled = False
        Me.cmenuRefreash.Name = "cmenuRefreash"
        Me.cmenuRefreash.Size = New System.Drawing.Size(222, 22)
        Me.cmenuRefreash.Text = "새로 고침(&F)"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(219, 6)
        '
        'cmenuNewWin
        '
        Me.cmenuNewWin.Enabled = False
        Me.cmenuNewWin.Name = "cmenuNewWin"
        Me.cmenuNewWin.Size = New System.Drawing.Size(222, 22)
        Me.cmenuNewWin.Text = "여기에서 창 새로 만들기(&W)"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(219, 6)
        '
        'cmenuHelp
        '
        Me.cmenuHelp.Enabled = False
        Me.cmenuHelp.Name = "cmenuHelp"
        Me.cmenuHelp.Size = New System.Drawing.Size(222, 22)
        Me.cmenuHelp.Text = "도움말(&H)"
        '
        'dmenu
        '
        Me.dmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmenuCnn, Me.ToolStripSeparator2, Me.dmenuSet, Me.ToolStripSeparator3, Me.dmenuStart, Me.ToolStripSeparator15, Me.dmenuSnap, Me.ToolStripSeparator16, Me.dmenuExport, Me.dmenuRename, Me.dmenuDel, Me.ToolStripSeparator17, Me.dmenuHelp})
        Me.dmenu.Name = "cMenu"
        Me.dmenu.Size = New System.Drawing.Size(168, 210)
        '
        'dmenuCnn
        '
        Me.dmenuCnn.Enabled = False
        Me.dmenuCnn.Name = "dmenuCnn"
        Me.dmenuCnn.Size = New System.Drawing.Size(167, 22)
        Me.dmenuCnn.Text = "연결(&O)..."
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(164, 6)
        '
        'dmenuSet
        '
        Me.dmenuSet.Enabled = False
        Me.dmenuSet.Name = "dmenuSet"
        Me.dmenuSet.Size = New System.Drawing.Size(167, 22)
        Me.dmenuSet.Text = "설정(&U)..."
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(164, 6)
        '
        'dmenuStart
        '
        Me.dmenuStart.Name = "dmenuStart"
        Me.dmenuStart.Size = New System.Drawing.Size(167, 22)
        Me.dmenuStart.Text = "시작(&S)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(164, 6)
        '
        'dmenuSnap
        '
        Me.dmenuSnap.Enabled = False
        Me.dmenuSnap.Name = "dmenuSnap"
        Me.dmenuSnap.Size = New System.Drawing.Size(167, 22)
        Me.dmenuSnap.Text = "스냅숏(&N)"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(164, 6)
        '
        'dmenuExport
        '
        Me.dmenuExport.Enabled = False
        Me.dmenuExport.Name = "dmenuExport"
        Me.dmenuExport.Size = New System.Drawing.Size(167, 22)
        Me.dmenuExport.Text = "내보내기(&X)..."
        '
        'dmenuRename
        '
        Me.dmenuRename.Enabled = False
        Me.dmenuRename.Name = "dmenuRename"
        Me.dmenuRename.Size = New System.Drawing.Size(167, 22)
        Me.dmenuRename.Text = "이름 바꾸기(&M)..."
        '
        'dmenuDel
        '
        Me.dmenuDel.Name = "dmenuDel"
        Me.dmenuDel.Size = New System.Drawing.Size(167, 22)
        Me.dmenuDel.Text = "삭제(&D)..."
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(164, 6)
        '
        'dmenuHelp
        '
        Me.dmenuHelp.Enabled = False
        Me.dmenuHelp.Name = "dmenuHelp"
        Me.dmenuHelp.Size = New System.Drawing.Size(167, 22)
        Me.dmenuHelp.Text = "도움말(&H)"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'emenu
        '
        Me.emenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.emenuCnn, Me.ToolStripSeparator18, Me.emenuSet, Me.ToolStripSeparator19, Me.emenuOff, Me.emenuClose, Me.emenuSave, Me.ToolStripSeparator20, Me.emenuPause, Me.emenuReset, Me.ToolStripSeparator23, Me.emenuSnap, Me.ToolStripSeparator21, Me.emenuRename, Me.ToolStripSeparator22, Me.emenuHelp})
        Me.emenu.Name = "cMenu"
        Me.emenu.Size = New System.Drawing.Size(168, 282)
        '
        'emenuCnn
        '
        Me.emenuCnn.Enabled = False
        Me.emenuCnn.Name = "emenuCnn"
        Me.emenuCnn.Size = New System.Drawing.Size(167, 22)
        Me.emenuCnn.Text = "연결(&O)..."
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(164, 6)
        '
        'emenuSet
        '
        Me.emenuSet.Enabled = False
        Me.emenuSet.Name = "emenuSet"
        Me.emenuSet.Size = New System.Drawing.Size(167, 22)
        Me.emenuSet.Text = "설정(&U)..."
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(164, 6)
        '
        'emenuOff
        '
        Me.emenuOff.Name = "emenuOff"
        Me.emenuOff.Size = New System.Drawing.Size(167, 22)
        Me.emenuOff.Text = "끄기(&T)..."
        '
        'emenuClose
        '
        Me.emenuClose.Enabled = False
        Me.emenuClose.Name = "emenuClose"
        Me.emenuClose.Size = New System.Drawing.Size(167, 22)
        Me.emenuClose.Text = "종료(&W)..."
        '
        'emenuSave
        '
        Me.emenuSave.Enabled = False
        Me.emenuSave.Name = "emenuSave"
        Me.emenuSave.Size = New System.Drawing.Size(167, 22)
        Me.emenuSave.Text = "저장(&A)"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(164, 6)
        '
        'emenuPause
        '
        Me.emenuPause.Enabled = False
        Me.emenuPause.Name = "emenuPause"
        Me.emenuPause.Size = New System.Drawing.Size(167, 22)
        Me.emenuPause.Text = "일시 중지(&P)"
        '
        'emenuReset
        '
        Me.emenuReset.Enabled = False
        Me.emenuReset.Name = "emenuReset"
        Me.emenuReset.Size = New System.Drawing.Size(167, 22)
        Me.emenuReset.Text = "리셋(&G)"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(164, 6)
        '
        'emenuSnap
        '
        Me.emenuSnap.Enabled = False
        Me.emenuSnap.Name = "emenuSnap"
        Me.emenuSnap.Size = New System.Drawing.Size(167, 22)
        Me.emenuSnap.Text = "스냅숏(&N)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(164, 6)
        '
        'emenuRename
        '
        Me.emenuRename.Enabled = False
        Me.emenuRename.Name = "emenuRename"
        Me.emenuRename.Size = New System.Drawing.Size(167, 22)
        Me.emenuRename.Text = "이름 바꾸기(&M)..."
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(164, 6)
        '
        'emenuHelp
        '
        Me.emenuHelp.Enabled = False
        Me.emenuHelp.Name = "emenuHelp"
        Me.emenuHelp.Size = New System.Drawing.Size(167, 22)
        Me.emenuHelp.Text = "도움말(&H)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(990, 694)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.toolMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Controls.Add(Me.stateMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Hyper-V 관리자"
        Me.toolMain.ResumeLayout(False)
        Me.toolMain.PerformLayout()
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.tpanSub.ResumeLayout(False)
        Me.tpanSub.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.panSub3M.ResumeLayout(False)
        Me.panSub3U.ResumeLayout(False)
        Me.cmenu.ResumeLayout(False)
        Me.dmenu.ResumeLayout(False)
        Me.emenu.ResumeLayout(False)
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
    Friend WithEvents mnuActionNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionGet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewUse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelp3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents tpanSub As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents panSub3M As System.Windows.Forms.Panel
    Friend WithEvents panSub3U As System.Windows.Forms.Panel
    Friend WithEvents lvLevel1 As System.Windows.Forms.ListView
    Friend WithEvents colL2A As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2C As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2D As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2E As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmenuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWindow3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionNewCom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionNewHDD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionNewFDD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionNet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionDiskEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionDiskCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionNewWin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuNewCom As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuNewHDD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuNewFDD As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuGet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuNet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuDiskEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuDiskCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuStop As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenuRefreash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuNewWin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents colL2F As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2G As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2H As System.Windows.Forms.ColumnHeader
    Friend WithEvents dmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dmenuCnn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuStart As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuSnap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents emenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents emenuCnn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuOff As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuSnap As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents emenuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuPause As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents emenuReset As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator23 As System.Windows.Forms.ToolStripSeparator
End Class
