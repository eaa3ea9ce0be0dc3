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
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("활성 등록")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("DemoHost [192.168.0.1]", New System.Windows.Forms.TreeNode() {TreeNode1})
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("WINS", New System.Windows.Forms.TreeNode() {TreeNode2})
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionRecord = New System.Windows.Forms.ToolStripMenuItem()
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.tvLeft = New System.Windows.Forms.TreeView()
        Me.lvMain = New System.Windows.Forms.ListView()
        Me.colA = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colB = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.colC = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.amenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.amenuRecord = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        Me.amenu.SuspendLayout()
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
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionRecord})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionRecord
        '
        Me.mnuActionRecord.Name = "mnuActionRecord"
        Me.mnuActionRecord.Size = New System.Drawing.Size(160, 22)
        Me.mnuActionRecord.Text = "레코드 표시(&R)..."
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
        Me.spMain.Panel2.Controls.Add(Me.lvMain)
        Me.spMain.Size = New System.Drawing.Size(1000, 683)
        Me.spMain.SplitterDistance = 188
        Me.spMain.TabIndex = 35
        '
        'tvLeft
        '
        Me.tvLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvLeft.ItemHeight = 20
        Me.tvLeft.Location = New System.Drawing.Point(0, 0)
        Me.tvLeft.Name = "tvLeft"
        TreeNode1.ContextMenuStrip = Me.amenu
        TreeNode1.Name = "nodActive"
        TreeNode1.Text = "활성 등록"
        TreeNode2.Name = "nodServer"
        TreeNode2.Text = "DemoHost [192.168.0.1]"
        TreeNode3.Name = "nodWINS"
        TreeNode3.Text = "WINS"
        Me.tvLeft.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode3})
        Me.tvLeft.Size = New System.Drawing.Size(188, 683)
        Me.tvLeft.TabIndex = 0
        '
        'lvMain
        '
        Me.lvMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colA, Me.colB, Me.colC})
        Me.lvMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvMain.FullRowSelect = True
        Me.lvMain.Location = New System.Drawing.Point(0, 0)
        Me.lvMain.MultiSelect = False
        Me.lvMain.Name = "lvMain"
        Me.lvMain.Size = New System.Drawing.Size(808, 683)
        Me.lvMain.TabIndex = 1
        Me.lvMain.UseCompatibleStateImageBehavior = False
        Me.lvMain.View = System.Windows.Forms.View.Details
        '
        'colA
        '
        Me.colA.Text = "레코드 이름"
        Me.colA.Width = 200
        '
        'colB
        '
        Me.colB.Text = "유형"
        Me.colB.Width = 200
        '
        'colC
        '
        Me.colC.Text = "IP 주소"
        Me.colC.Width = 150
        '
        'amenu
        '
        Me.amenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.amenuRecord})
        Me.amenu.Name = "amenu"
        Me.amenu.Size = New System.Drawing.Size(161, 26)
        '
        'amenuRecord
        '
        Me.amenuRecord.Name = "amenuRecord"
        Me.amenuRecord.Size = New System.Drawing.Size(160, 22)
        Me.amenuRecord.Text = "레코드 표시(&R)..."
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
        Me.Text = "WINS"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        Me.amenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionRecord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents tvLeft As System.Windows.Forms.TreeView
    Friend WithEvents lvMain As System.Windows.Forms.ListView
    Friend WithEvents colA As System.Windows.Forms.ColumnHeader
    Friend WithEvents colB As System.Windows.Forms.ColumnHeader
    Friend WithEvents colC As System.Windows.Forms.ColumnHeader
    Friend WithEvents amenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents amenuRecord As System.Windows.Forms.ToolStripMenuItem

End Class
