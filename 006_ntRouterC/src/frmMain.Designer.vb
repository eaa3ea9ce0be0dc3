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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("VALRIFENServer(로컬)", 2, 2)
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("라우팅 및 원격 액세스", 1, 1, New System.Windows.Forms.TreeNode() {TreeNode1})
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.tvLeft = New System.Windows.Forms.TreeView()
        Me.lvLevel1 = New System.Windows.Forms.ListView()
        Me.colL1A = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1B = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1C = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1D = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1E = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.cmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmenuSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.cmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(1000, 24)
        Me.mnuMain.TabIndex = 30
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFileClose})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(58, 20)
        Me.mnuFile.Text = "파일(&F)"
        '
        'mnuFileClose
        '
        Me.mnuFileClose.Name = "mnuFileClose"
        Me.mnuFileClose.Size = New System.Drawing.Size(130, 22)
        Me.mnuFileClose.Text = "끝내기(&X)"
        '
        'mnuAction
        '
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionSet})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionSet
        '
        Me.mnuActionSet.Name = "mnuActionSet"
        Me.mnuActionSet.Size = New System.Drawing.Size(283, 22)
        Me.mnuActionSet.Text = "라우팅 및 원격 액세스 구성 및 사용(&C)"
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "rasico01.png")
        Me.imgList.Images.SetKeyName(1, "rasico02.png")
        Me.imgList.Images.SetKeyName(2, "rasico03.png")
        Me.imgList.Images.SetKeyName(3, "rasico04.png")
        Me.imgList.Images.SetKeyName(4, "rasico05.png")
        Me.imgList.Images.SetKeyName(5, "rasico06.png")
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
        Me.spMain.Panel2.BackColor = System.Drawing.Color.White
        Me.spMain.Panel2.Controls.Add(Me.lvLevel1)
        Me.spMain.Size = New System.Drawing.Size(1000, 683)
        Me.spMain.SplitterDistance = 220
        Me.spMain.TabIndex = 35
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.HideSelection = False
        Me.tvLeft.ImageIndex = 0
        Me.tvLeft.ImageList = Me.imgList
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        TreeNode1.ImageIndex = 2
        TreeNode1.Name = "nodServer"
        TreeNode1.SelectedImageIndex = 2
        TreeNode1.Text = "VALRIFENServer(로컬)"
        TreeNode2.ImageIndex = 1
        TreeNode2.Name = "nodRouter"
        TreeNode2.SelectedImageIndex = 1
        TreeNode2.Text = "라우팅 및 원격 액세스"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode2})
        Me.tvLeft.SelectedImageIndex = 0
        Me.tvLeft.Size = New System.Drawing.Size(220, 683)
        Me.tvLeft.TabIndex = 0
        '
        'lvLevel1
        '
        Me.lvLevel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL1A, Me.colL1B, Me.colL1C, Me.colL1D, Me.colL1E})
        Me.lvLevel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvLevel1.Location = New System.Drawing.Point(0, 0)
        Me.lvLevel1.MultiSelect = False
        Me.lvLevel1.Name = "lvLevel1"
        Me.lvLevel1.Size = New System.Drawing.Size(776, 683)
        Me.lvLevel1.SmallImageList = Me.imgList
        Me.lvLevel1.TabIndex = 78
        Me.lvLevel1.UseCompatibleStateImageBehavior = False
        Me.lvLevel1.View = System.Windows.Forms.View.Details
        '
        'colL1A
        '
        Me.colL1A.Text = "인터페이스"
        Me.colL1A.Width = 150
        '
        'colL1B
        '
        Me.colL1B.Text = "설명"
        Me.colL1B.Width = 230
        '
        'colL1C
        '
        Me.colL1C.Text = "IP 주소"
        Me.colL1C.Width = 100
        '
        'colL1D
        '
        Me.colL1D.Text = "인바운드 패킷 변환됨"
        Me.colL1D.Width = 140
        '
        'colL1E
        '
        Me.colL1E.Text = "아웃바운드 패킷 변환됨"
        Me.colL1E.Width = 140
        '
        'cmenu
        '
        Me.cmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmenuSet})
        Me.cmenu.Name = "cmenu"
        Me.cmenu.Size = New System.Drawing.Size(284, 26)
        '
        'cmenuSet
        '
        Me.cmenuSet.Name = "cmenuSet"
        Me.cmenuSet.Size = New System.Drawing.Size(283, 22)
        Me.cmenuSet.Text = "라우팅 및 원격 액세스 구성 및 사용(&C)"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 707)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.mnuMain)
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "frmMain"
        Me.Text = "라우팅 및 원격 액세스"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.cmenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents lvLevel1 As System.Windows.Forms.ListView
    Friend WithEvents colL1A As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1C As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1D As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1E As System.Windows.Forms.ColumnHeader
    Friend WithEvents cmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmenuSet As System.Windows.Forms.ToolStripMenuItem
End Class
