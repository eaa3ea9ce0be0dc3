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
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileGet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFilePut = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileHiveLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileHiveUnLoad = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileNetCnn = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileNetUnCnn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFilePrint = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditEdit2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolB1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditNewKey = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditNewType1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditNewType2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditNewType3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditNewType4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditNewType5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditNewType6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditAuth = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditKey = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuEditFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEditFindNext = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewState = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewDiv = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewBin = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuViewRefresh = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuHelp2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.stateMain = New System.Windows.Forms.StatusStrip()
        Me.statText = New System.Windows.Forms.ToolStripStatusLabel()
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.tvLeft = New System.Windows.Forms.TreeView()
        Me.lvEx = New System.Windows.Forms.ListView()
        Me.colName = New System.Windows.Forms.ColumnHeader()
        Me.colKind = New System.Windows.Forms.ColumnHeader()
        Me.colData = New System.Windows.Forms.ColumnHeader()
        Me.kmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.kmnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuNewKey = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.kmnuNewType1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuNewType2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuNewType3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuNewType4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuNewType5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuNewType6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuFind = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.kmnuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.kmnuOut = New System.Windows.Forms.ToolStripMenuItem()
        Me.kmnuAuth = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.kmnuKey = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuEdit2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuDel = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuRename = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.dmenuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmnuNewKey = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.dmnuNewType1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmnuNewType2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmnuNewType3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmnuNewType4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmnuNewType5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.dmnuNewType6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain.SuspendLayout()
        Me.stateMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.kmenu.SuspendLayout()
        Me.cmenu.SuspendLayout()
        Me.dmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "regicon1.png")
        Me.imgList.Images.SetKeyName(1, "regicon2.png")
        Me.imgList.Images.SetKeyName(2, "regicon3.png")
        Me.imgList.Images.SetKeyName(3, "regicon4.png")
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuAction, Me.mnuHelp})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(723, 24)
        Me.mnuMain.TabIndex = 29
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileGet, Me.mnuFilePut, Me.ToolStripSeparator1, Me.mnuFileHiveLoad, Me.mnuFileHiveUnLoad, Me.ToolStripSeparator5, Me.mnuFileNetCnn, Me.mnuFileNetUnCnn, Me.ToolStripSeparator6, Me.mnuFilePrint, Me.ToolStripSeparator7, Me.mnuFileClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(57, 20)
        Me.mnuFile.Text = "파일(&F)"
        '
        'mnuFileGet
        '
        Me.mnuFileGet.Enabled = False
        Me.mnuFileGet.Name = "mnuFileGet"
        Me.mnuFileGet.Size = New System.Drawing.Size(268, 22)
        Me.mnuFileGet.Text = "가져오기(&I)..."
        '
        'mnuFilePut
        '
        Me.mnuFilePut.Enabled = False
        Me.mnuFilePut.Name = "mnuFilePut"
        Me.mnuFilePut.Size = New System.Drawing.Size(268, 22)
        Me.mnuFilePut.Text = "내보내기(&E)..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(265, 6)
        '
        'mnuFileHiveLoad
        '
        Me.mnuFileHiveLoad.Enabled = False
        Me.mnuFileHiveLoad.Name = "mnuFileHiveLoad"
        Me.mnuFileHiveLoad.Size = New System.Drawing.Size(268, 22)
        Me.mnuFileHiveLoad.Text = "하이브 로드(&L)..."
        '
        'mnuFileHiveUnLoad
        '
        Me.mnuFileHiveUnLoad.Enabled = False
        Me.mnuFileHiveUnLoad.Name = "mnuFileHiveUnLoad"
        Me.mnuFileHiveUnLoad.Size = New System.Drawing.Size(268, 22)
        Me.mnuFileHiveUnLoad.Text = "하이브 언로드(&U)..."
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(265, 6)
        '
        'mnuFileNetCnn
        '
        Me.mnuFileNetCnn.Enabled = False
        Me.mnuFileNetCnn.Name = "mnuFileNetCnn"
        Me.mnuFileNetCnn.Size = New System.Drawing.Size(268, 22)
        Me.mnuFileNetCnn.Text = "네트워크 레지스트리 연결(&U)..."
        '
        'mnuFileNetUnCnn
        '
        Me.mnuFileNetUnCnn.Enabled = False
        Me.mnuFileNetUnCnn.Name = "mnuFileNetUnCnn"
        Me.mnuFileNetUnCnn.Size = New System.Drawing.Size(268, 22)
        Me.mnuFileNetUnCnn.Text = "네트워크 레지스트리 연결 끊기(&D)..."
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(265, 6)
        '
        'mnuFilePrint
        '
        Me.mnuFilePrint.Enabled = False
        Me.mnuFilePrint.Name = "mnuFilePrint"
        Me.mnuFilePrint.Size = New System.Drawing.Size(268, 22)
        Me.mnuFilePrint.Text = "인쇄(&P)..."
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(265, 6)
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(268, 22)
        Me.mnuFileClose.Text = "끝내기(&X)"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditEdit, Me.mnuEditEdit2, Me.toolB1, Me.mnuEditNew, Me.ToolStripSeparator2, Me.mnuEditAuth, Me.ToolStripSeparator9, Me.mnuEditDel, Me.mnuEditRename, Me.ToolStripSeparator10, Me.mnuEditKey, Me.ToolStripSeparator11, Me.mnuEditFind, Me.mnuEditFindNext})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(57, 20)
        Me.mnuEdit.Text = "편집(&E)"
        '
        'mnuEditEdit
        '
        Me.mnuEditEdit.Name = "mnuEditEdit"
        Me.mnuEditEdit.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditEdit.Text = "수정(&M)..."
        '
        'mnuEditEdit2
        '
        Me.mnuEditEdit2.Enabled = False
        Me.mnuEditEdit2.Name = "mnuEditEdit2"
        Me.mnuEditEdit2.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditEdit2.Text = "이진 데이터 수정(&B)..."
        '
        'toolB1
        '
        Me.toolB1.Name = "toolB1"
        Me.toolB1.Size = New System.Drawing.Size(187, 6)
        '
        'mnuEditNew
        '
        Me.mnuEditNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEditNewKey, Me.ToolStripSeparator12, Me.mnuEditNewType1, Me.mnuEditNewType2, Me.mnuEditNewType3, Me.mnuEditNewType4, Me.mnuEditNewType5, Me.mnuEditNewType6})
        Me.mnuEditNew.Name = "mnuEditNew"
        Me.mnuEditNew.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditNew.Text = "새로 만들기(&N)"
        '
        'mnuEditNewKey
        '
        Me.mnuEditNewKey.Name = "mnuEditNewKey"
        Me.mnuEditNewKey.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewKey.Text = "키(&K)"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(205, 6)
        '
        'mnuEditNewType1
        '
        Me.mnuEditNewType1.Name = "mnuEditNewType1"
        Me.mnuEditNewType1.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewType1.Text = "문자열 값(&S)"
        '
        'mnuEditNewType2
        '
        Me.mnuEditNewType2.Name = "mnuEditNewType2"
        Me.mnuEditNewType2.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewType2.Text = "이진값(&B)"
        '
        'mnuEditNewType3
        '
        Me.mnuEditNewType3.Name = "mnuEditNewType3"
        Me.mnuEditNewType3.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewType3.Text = "DWORD(32비트) 값(&D)"
        '
        'mnuEditNewType4
        '
        Me.mnuEditNewType4.Name = "mnuEditNewType4"
        Me.mnuEditNewType4.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewType4.Text = "QWORD(64비트) 값(&Q)"
        '
        'mnuEditNewType5
        '
        Me.mnuEditNewType5.Name = "mnuEditNewType5"
        Me.mnuEditNewType5.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewType5.Text = "다중 문자열 값(&M)"
        '
        'mnuEditNewType6
        '
        Me.mnuEditNewType6.Name = "mnuEditNewType6"
        Me.mnuEditNewType6.Size = New System.Drawing.Size(208, 22)
        Me.mnuEditNewType6.Text = "확장 가능한 문자열 값(&E)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(187, 6)
        '
        'mnuEditAuth
        '
        Me.mnuEditAuth.Enabled = False
        Me.mnuEditAuth.Name = "mnuEditAuth"
        Me.mnuEditAuth.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditAuth.Text = "사용 권한(&P)..."
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(187, 6)
        '
        'mnuEditDel
        '
        Me.mnuEditDel.Name = "mnuEditDel"
        Me.mnuEditDel.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditDel.Text = "삭제(&D)"
        '
        'mnuEditRename
        '
        Me.mnuEditRename.Name = "mnuEditRename"
        Me.mnuEditRename.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditRename.Text = "이름 바꾸기(&R)"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(187, 6)
        '
        'mnuEditKey
        '
        Me.mnuEditKey.Enabled = False
        Me.mnuEditKey.Name = "mnuEditKey"
        Me.mnuEditKey.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditKey.Text = "키 이름 복사(&C)"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(187, 6)
        '
        'mnuEditFind
        '
        Me.mnuEditFind.Name = "mnuEditFind"
        Me.mnuEditFind.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.mnuEditFind.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditFind.Text = "찾기(&F)..."
        '
        'mnuEditFindNext
        '
        Me.mnuEditFindNext.Name = "mnuEditFindNext"
        Me.mnuEditFindNext.ShortcutKeys = System.Windows.Forms.Keys.F3
        Me.mnuEditFindNext.Size = New System.Drawing.Size(190, 22)
        Me.mnuEditFindNext.Text = "다음 찾기(&X)"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuViewState, Me.ToolStripSeparator3, Me.mnuViewDiv, Me.ToolStripSeparator13, Me.mnuViewBin, Me.ToolStripSeparator14, Me.mnuViewRefresh})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(59, 20)
        Me.mnuView.Text = "보기(&V)"
        '
        'mnuViewState
        '
        Me.mnuViewState.Checked = True
        Me.mnuViewState.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuViewState.Enabled = False
        Me.mnuViewState.Name = "mnuViewState"
        Me.mnuViewState.Size = New System.Drawing.Size(171, 22)
        Me.mnuViewState.Text = "상태 표시(&B)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(168, 6)
        '
        'mnuViewDiv
        '
        Me.mnuViewDiv.Enabled = False
        Me.mnuViewDiv.Name = "mnuViewDiv"
        Me.mnuViewDiv.Size = New System.Drawing.Size(171, 22)
        Me.mnuViewDiv.Text = "분할(&L)"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(168, 6)
        '
        'mnuViewBin
        '
        Me.mnuViewBin.Enabled = False
        Me.mnuViewBin.Name = "mnuViewBin"
        Me.mnuViewBin.Size = New System.Drawing.Size(171, 22)
        Me.mnuViewBin.Text = "이진 데이터 표(&D)"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(168, 6)
        '
        'mnuViewRefresh
        '
        Me.mnuViewRefresh.Enabled = False
        Me.mnuViewRefresh.Name = "mnuViewRefresh"
        Me.mnuViewRefresh.Size = New System.Drawing.Size(171, 22)
        Me.mnuViewRefresh.Text = "새로 고침(&R)"
        '
        'mnuAction
        '
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionAdd, Me.mnuActionDel})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(83, 20)
        Me.mnuAction.Text = "즐겨찾기(&A)"
        '
        'mnuActionAdd
        '
        Me.mnuActionAdd.Enabled = False
        Me.mnuActionAdd.Name = "mnuActionAdd"
        Me.mnuActionAdd.Size = New System.Drawing.Size(187, 22)
        Me.mnuActionAdd.Text = "즐겨찾기에 추가(&A)..."
        '
        'mnuActionDel
        '
        Me.mnuActionDel.Enabled = False
        Me.mnuActionDel.Name = "mnuActionDel"
        Me.mnuActionDel.Size = New System.Drawing.Size(187, 22)
        Me.mnuActionDel.Text = "즐겨찾기 제거(&R)..."
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuHelp1, Me.ToolStripSeparator4, Me.mnuHelp2})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(72, 20)
        Me.mnuHelp.Text = "도움말(&H)"
        '
        'mnuHelp1
        '
        Me.mnuHelp1.Enabled = False
        Me.mnuHelp1.Name = "mnuHelp1"
        Me.mnuHelp1.Size = New System.Drawing.Size(227, 22)
        Me.mnuHelp1.Text = "도움말 항목(&H)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(224, 6)
        '
        'mnuHelp2
        '
        Me.mnuHelp2.Enabled = False
        Me.mnuHelp2.Name = "mnuHelp2"
        Me.mnuHelp2.Size = New System.Drawing.Size(227, 22)
        Me.mnuHelp2.Text = "레지스트리 편집기 정보(&A)..."
        '
        'stateMain
        '
        Me.stateMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statText})
        Me.stateMain.Location = New System.Drawing.Point(0, 463)
        Me.stateMain.Name = "stateMain"
        Me.stateMain.Size = New System.Drawing.Size(723, 22)
        Me.stateMain.TabIndex = 32
        '
        'statText
        '
        Me.statText.Name = "statText"
        Me.statText.Size = New System.Drawing.Size(0, 17)
        '
        'spMain
        '
        Me.spMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spMain.Location = New System.Drawing.Point(0, 24)
        Me.spMain.Name = "spMain"
        '
        'spMain.Panel1
        '
        Me.spMain.Panel1.Controls.Add(Me.tvLeft)
        '
        'spMain.Panel2
        '
        Me.spMain.Panel2.Controls.Add(Me.lvEx)
        Me.spMain.Size = New System.Drawing.Size(723, 439)
        Me.spMain.SplitterDistance = 174
        Me.spMain.TabIndex = 33
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgList
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.Size = New System.Drawing.Size(174, 439)
        Me.tvLeft.StateImageList = Me.imgList
        Me.tvLeft.TabIndex = 0
        '
        'lvEx
        '
        Me.lvEx.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvEx.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colKind, Me.colData})
        Me.lvEx.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvEx.Location = New System.Drawing.Point(0, 0)
        Me.lvEx.MultiSelect = False
        Me.lvEx.Name = "lvEx"
        Me.lvEx.Size = New System.Drawing.Size(545, 439)
        Me.lvEx.SmallImageList = Me.imgList
        Me.lvEx.TabIndex = 66
        Me.lvEx.UseCompatibleStateImageBehavior = False
        Me.lvEx.View = System.Windows.Forms.View.Details
        '
        'colName
        '
        Me.colName.Text = "이름"
        Me.colName.Width = 150
        '
        'colKind
        '
        Me.colKind.Text = "종류"
        Me.colKind.Width = 100
        '
        'colData
        '
        Me.colData.Text = "데이터"
        Me.colData.Width = 250
        '
        'kmenu
        '
        Me.kmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.kmnuNew, Me.kmnuFind, Me.ToolStripSeparator8, Me.kmnuDel, Me.kmnuRename, Me.ToolStripSeparator15, Me.kmnuOut, Me.kmnuAuth, Me.ToolStripSeparator16, Me.kmnuKey})
        Me.kmenu.Name = "cMenu"
        Me.kmenu.Size = New System.Drawing.Size(159, 176)
        '
        'kmnuNew
        '
        Me.kmnuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.kmnuNewKey, Me.ToolStripSeparator17, Me.kmnuNewType1, Me.kmnuNewType2, Me.kmnuNewType3, Me.kmnuNewType4, Me.kmnuNewType5, Me.kmnuNewType6})
        Me.kmnuNew.Name = "kmnuNew"
        Me.kmnuNew.Size = New System.Drawing.Size(158, 22)
        Me.kmnuNew.Text = "새로 만들기"
        '
        'kmnuNewKey
        '
        Me.kmnuNewKey.Name = "kmnuNewKey"
        Me.kmnuNewKey.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewKey.Text = "키(&K)"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(209, 6)
        '
        'kmnuNewType1
        '
        Me.kmnuNewType1.Name = "kmnuNewType1"
        Me.kmnuNewType1.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewType1.Text = "문자열 값(&S)"
        '
        'kmnuNewType2
        '
        Me.kmnuNewType2.Name = "kmnuNewType2"
        Me.kmnuNewType2.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewType2.Text = "이진값(&B)"
        '
        'kmnuNewType3
        '
        Me.kmnuNewType3.Name = "kmnuNewType3"
        Me.kmnuNewType3.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewType3.Text = "DWORD(32비트) 값(&D)"
        '
        'kmnuNewType4
        '
        Me.kmnuNewType4.Name = "kmnuNewType4"
        Me.kmnuNewType4.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewType4.Text = "QWORD(64비트) 값(&Q)"
        '
        'kmnuNewType5
        '
        Me.kmnuNewType5.Name = "kmnuNewType5"
        Me.kmnuNewType5.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewType5.Text = "다중 문자열 값(&M)"
        '
        'kmnuNewType6
        '
        Me.kmnuNewType6.Name = "kmnuNewType6"
        Me.kmnuNewType6.Size = New System.Drawing.Size(212, 22)
        Me.kmnuNewType6.Text = "확장 가능한 문자열 값(&E))"
        '
        'kmnuFind
        '
        Me.kmnuFind.Name = "kmnuFind"
        Me.kmnuFind.Size = New System.Drawing.Size(158, 22)
        Me.kmnuFind.Text = "찾기(&F)..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(155, 6)
        '
        'kmnuDel
        '
        Me.kmnuDel.Name = "kmnuDel"
        Me.kmnuDel.Size = New System.Drawing.Size(158, 22)
        Me.kmnuDel.Text = "삭제(&D)"
        '
        'kmnuRename
        '
        Me.kmnuRename.Name = "kmnuRename"
        Me.kmnuRename.Size = New System.Drawing.Size(158, 22)
        Me.kmnuRename.Text = "이름 바꾸기(R)"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(155, 6)
        '
        'kmnuOut
        '
        Me.kmnuOut.Enabled = False
        Me.kmnuOut.Name = "kmnuOut"
        Me.kmnuOut.Size = New System.Drawing.Size(158, 22)
        Me.kmnuOut.Text = "내보내기(&E)"
        '
        'kmnuAuth
        '
        Me.kmnuAuth.Enabled = False
        Me.kmnuAuth.Name = "kmnuAuth"
        Me.kmnuAuth.Size = New System.Drawing.Size(158, 22)
        Me.kmnuAuth.Text = "사용 권한(&P)..."
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(155, 6)
        '
        'kmnuKey
        '
        Me.kmnuKey.Enabled = False
        Me.kmnuKey.Name = "kmnuKey"
        Me.kmnuKey.Size = New System.Drawing.Size(158, 22)
        Me.kmnuKey.Text = "키 이름 복사(&C)"
        '
        'cmenu
        '
        Me.cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuEdit, Me.cmnuEdit2, Me.ToolStripSeparator21, Me.cmnuDel, Me.cmnuRename})
        Me.cmenu.Name = "cMenu"
        Me.cmenu.Size = New System.Drawing.Size(182, 98)
        '
        'cmnuEdit
        '
        Me.cmnuEdit.Name = "cmnuEdit"
        Me.cmnuEdit.Size = New System.Drawing.Size(181, 22)
        Me.cmnuEdit.Text = "수정(&M)"
        '
        'cmnuEdit2
        '
        Me.cmnuEdit2.Enabled = False
        Me.cmnuEdit2.Name = "cmnuEdit2"
        Me.cmnuEdit2.Size = New System.Drawing.Size(181, 22)
        Me.cmnuEdit2.Text = "이진 데이터 수정(&B)"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(178, 6)
        '
        'cmnuDel
        '
        Me.cmnuDel.Name = "cmnuDel"
        Me.cmnuDel.Size = New System.Drawing.Size(181, 22)
        Me.cmnuDel.Text = "삭제(&D)"
        '
        'cmnuRename
        '
        Me.cmnuRename.Name = "cmnuRename"
        Me.cmnuRename.Size = New System.Drawing.Size(181, 22)
        Me.cmnuRename.Text = "이름 바꾸기(R)"
        '
        'dmenu
        '
        Me.dmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmenuNew})
        Me.dmenu.Name = "cMenu"
        Me.dmenu.Size = New System.Drawing.Size(139, 26)
        '
        'dmenuNew
        '
        Me.dmenuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.dmnuNewKey, Me.ToolStripSeparator22, Me.dmnuNewType1, Me.dmnuNewType2, Me.dmnuNewType3, Me.dmnuNewType4, Me.dmnuNewType5, Me.dmnuNewType6})
        Me.dmenuNew.Name = "dmenuNew"
        Me.dmenuNew.Size = New System.Drawing.Size(138, 22)
        Me.dmenuNew.Text = "새로 만들기"
        '
        'dmnuNewKey
        '
        Me.dmnuNewKey.Name = "dmnuNewKey"
        Me.dmnuNewKey.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewKey.Text = "키(&K)"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(209, 6)
        '
        'dmnuNewType1
        '
        Me.dmnuNewType1.Name = "dmnuNewType1"
        Me.dmnuNewType1.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewType1.Text = "문자열 값(&S)"
        '
        'dmnuNewType2
        '
        Me.dmnuNewType2.Name = "dmnuNewType2"
        Me.dmnuNewType2.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewType2.Text = "이진값(&B)"
        '
        'dmnuNewType3
        '
        Me.dmnuNewType3.Name = "dmnuNewType3"
        Me.dmnuNewType3.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewType3.Text = "DWORD(32비트) 값(&D)"
        '
        'dmnuNewType4
        '
        Me.dmnuNewType4.Name = "dmnuNewType4"
        Me.dmnuNewType4.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewType4.Text = "QWORD(64비트) 값(&Q)"
        '
        'dmnuNewType5
        '
        Me.dmnuNewType5.Name = "dmnuNewType5"
        Me.dmnuNewType5.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewType5.Text = "다중 문자열 값(&M)"
        '
        'dmnuNewType6
        '
        Me.dmnuNewType6.Name = "dmnuNewType6"
        Me.dmnuNewType6.Size = New System.Drawing.Size(212, 22)
        Me.dmnuNewType6.Text = "확장 가능한 문자열 값(&E))"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(723, 485)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.stateMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "레지스트리 편집기"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.stateMain.ResumeLayout(False)
        Me.stateMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.kmenu.ResumeLayout(False)
        Me.cmenu.ResumeLayout(False)
        Me.dmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileGet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolB1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditEdit2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewState As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewDiv As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewBin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViewRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuHelp2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents stateMain As System.Windows.Forms.StatusStrip
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents kmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents kmnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents kmnuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFilePut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileHiveLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileHiveUnLoad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileNetCnn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileNetUnCnn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFilePrint As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditAuth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditFindNext As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditNewKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuEditNewType1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditNewType2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditNewType3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditNewType4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditNewType5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuEditNewType6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuOut As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuAuth As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuNewKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuNewType1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuNewType2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuFind As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents kmnuNewType3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuNewType4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuNewType5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents kmnuNewType6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuEdit2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents dmenuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmnuNewKey As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dmnuNewType1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmnuNewType2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmnuNewType3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmnuNewType4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmnuNewType5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents dmnuNewType6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lvEx As System.Windows.Forms.ListView
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colKind As System.Windows.Forms.ColumnHeader
    Friend WithEvents colData As System.Windows.Forms.ColumnHeader
    Friend WithEvents statText As System.Windows.Forms.ToolStripStatusLabel
End Class
