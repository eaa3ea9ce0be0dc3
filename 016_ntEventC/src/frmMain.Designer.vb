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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("응용 프로그램")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("보안")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Setup")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("시스템")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Forwarded Events")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Windows 로그", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("이벤트 뷰어", New System.Windows.Forms.TreeNode() {TreeNode6})
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionFilter = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionProp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionEvent = New System.Windows.Forms.ToolStripMenuItem()
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.tvLeft = New System.Windows.Forms.TreeView()
        Me.lvlevel2 = New System.Windows.Forms.ListView()
        Me.colL2A = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL2B = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL2C = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL2D = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL2E = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.lvLevel1 = New System.Windows.Forms.ListView()
        Me.colL1A = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1B = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1C = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colL1D = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.mnuMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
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
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionFilter, Me.mnuActionProp, Me.ToolStripSeparator1, Me.mnuActionEvent})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionFilter
        '
        Me.mnuActionFilter.Name = "mnuActionFilter"
        Me.mnuActionFilter.Size = New System.Drawing.Size(200, 22)
        Me.mnuActionFilter.Text = "현재 로그 필터링(&L)..."
        '
        'mnuActionProp
        '
        Me.mnuActionProp.Name = "mnuActionProp"
        Me.mnuActionProp.Size = New System.Drawing.Size(200, 22)
        Me.mnuActionProp.Text = "속성(&R)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(197, 6)
        '
        'mnuActionEvent
        '
        Me.mnuActionEvent.Name = "mnuActionEvent"
        Me.mnuActionEvent.Size = New System.Drawing.Size(200, 22)
        Me.mnuActionEvent.Text = "이벤트 속성(&E)"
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
        Me.spMain.Panel2.Controls.Add(Me.lvlevel2)
        Me.spMain.Panel2.Controls.Add(Me.lvLevel1)
        Me.spMain.Size = New System.Drawing.Size(1000, 683)
        Me.spMain.SplitterDistance = 188
        Me.spMain.TabIndex = 35
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.HideSelection = False
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        TreeNode1.Name = "nodApp"
        TreeNode1.Text = "응용 프로그램"
        TreeNode2.Name = "nodSecurity"
        TreeNode2.Text = "보안"
        TreeNode3.Name = "nodSetup"
        TreeNode3.Text = "Setup"
        TreeNode4.Name = "nodSystem"
        TreeNode4.Text = "시스템"
        TreeNode5.Name = "nodForwarded"
        TreeNode5.Text = "Forwarded Events"
        TreeNode6.Name = "nodWindows"
        TreeNode6.Text = "Windows 로그"
        TreeNode7.Name = "nodEvent"
        TreeNode7.Text = "이벤트 뷰어"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode7})
        Me.tvLeft.Size = New System.Drawing.Size(188, 683)
        Me.tvLeft.TabIndex = 0
        '
        'lvlevel2
        '
        Me.lvlevel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvlevel2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL2A, Me.colL2B, Me.colL2C, Me.colL2D, Me.colL2E})
        Me.lvlevel2.FullRowSelect = True
        Me.lvlevel2.HideSelection = False
        Me.lvlevel2.Location = New System.Drawing.Point(28, 95)
        Me.lvlevel2.MultiSelect = False
        Me.lvlevel2.Name = "lvlevel2"
        Me.lvlevel2.Size = New System.Drawing.Size(149, 60)
        Me.lvlevel2.TabIndex = 79
        Me.lvlevel2.UseCompatibleStateImageBehavior = False
        Me.lvlevel2.View = System.Windows.Forms.View.Details
        Me.lvlevel2.Visible = False
        '
        'colL2A
        '
        Me.colL2A.Text = "수준"
        Me.colL2A.Width = 100
        '
        'colL2B
        '
        Me.colL2B.Text = "날짜 및 시간"
        Me.colL2B.Width = 180
        '
        'colL2C
        '
        Me.colL2C.Text = "원본"
        Me.colL2C.Width = 220
        '
        'colL2D
        '
        Me.colL2D.Text = "이벤트 ID"
        Me.colL2D.Width = 80
        '
        'colL2E
        '
        Me.colL2E.Text = "작업 범주"
        Me.colL2E.Width = 120
        '
        'lvLevel1
        '
        Me.lvLevel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvLevel1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colL1A, Me.colL1B, Me.colL1C, Me.colL1D})
        Me.lvLevel1.FullRowSelect = True
        Me.lvLevel1.Location = New System.Drawing.Point(28, 15)
        Me.lvLevel1.MultiSelect = False
        Me.lvLevel1.Name = "lvLevel1"
        Me.lvLevel1.Size = New System.Drawing.Size(149, 60)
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
        Me.colL1B.Text = "유형"
        Me.colL1B.Width = 100
        '
        'colL1C
        '
        Me.colL1C.Text = "이벤트 수"
        Me.colL1C.Width = 100
        '
        'colL1D
        '
        Me.colL1D.Text = "크기"
        Me.colL1D.Width = 100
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
        Me.Text = "이벤트 뷰어"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionFilter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionEvent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents lvlevel2 As System.Windows.Forms.ListView
    Friend WithEvents colL2A As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2C As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2D As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL2E As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvLevel1 As System.Windows.Forms.ListView
    Friend WithEvents colL1A As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1B As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1C As System.Windows.Forms.ColumnHeader
    Friend WithEvents colL1D As System.Windows.Forms.ColumnHeader
End Class
