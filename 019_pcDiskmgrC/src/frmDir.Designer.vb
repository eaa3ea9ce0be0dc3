<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDir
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDir))
        Me.tpanMain = New System.Windows.Forms.TableLayoutPanel
        Me.spcExplorer = New System.Windows.Forms.SplitContainer
        Me.tvExplorer = New System.Windows.Forms.TreeView
        Me.lvExplorer = New System.Windows.Forms.ListView
        Me.expcol1 = New System.Windows.Forms.ColumnHeader
        Me.expcol2 = New System.Windows.Forms.ColumnHeader
        Me.expcol3 = New System.Windows.Forms.ColumnHeader
        Me.expcol4 = New System.Windows.Forms.ColumnHeader
        Me.panSub = New System.Windows.Forms.Panel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.comDir = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDir = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmenuFolder = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSort = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuSend = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSendHome = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuPaste2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDel = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRename = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuProp = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewFolder = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuNewLink = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.mnuNewText = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuGroup = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuRefresh = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSendNot = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSendHome2 = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuSendSpec = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tpanMain.SuspendLayout()
        Me.spcExplorer.Panel1.SuspendLayout()
        Me.spcExplorer.Panel2.SuspendLayout()
        Me.spcExplorer.SuspendLayout()
        Me.panSub.SuspendLayout()
        Me.cmenuFolder.SuspendLayout()
        Me.SuspendLayout()
        '
        'tpanMain
        '
        Me.tpanMain.ColumnCount = 1
        Me.tpanMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanMain.Controls.Add(Me.spcExplorer, 0, 0)
        Me.tpanMain.Controls.Add(Me.panSub, 0, 1)
        Me.tpanMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpanMain.Location = New System.Drawing.Point(0, 0)
        Me.tpanMain.Name = "tpanMain"
        Me.tpanMain.RowCount = 2
        Me.tpanMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.tpanMain.Size = New System.Drawing.Size(708, 482)
        Me.tpanMain.TabIndex = 0
        '
        'spcExplorer
        '
        Me.spcExplorer.BackColor = System.Drawing.Color.AliceBlue
        Me.spcExplorer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spcExplorer.Location = New System.Drawing.Point(3, 3)
        Me.spcExplorer.Name = "spcExplorer"
        '
        'spcExplorer.Panel1
        '
        Me.spcExplorer.Panel1.Controls.Add(Me.tvExplorer)
        '
        'spcExplorer.Panel2
        '
        Me.spcExplorer.Panel2.Controls.Add(Me.lvExplorer)
        Me.spcExplorer.Size = New System.Drawing.Size(702, 356)
        Me.spcExplorer.SplitterDistance = 145
        Me.spcExplorer.TabIndex = 67
        '
        'tvExplorer
        '
        Me.tvExplorer.BackColor = System.Drawing.Color.White
        Me.tvExplorer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tvExplorer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvExplorer.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.tvExplorer.Location = New System.Drawing.Point(0, 0)
        Me.tvExplorer.Margin = New System.Windows.Forms.Padding(4)
        Me.tvExplorer.Name = "tvExplorer"
        Me.tvExplorer.Size = New System.Drawing.Size(145, 356)
        Me.tvExplorer.TabIndex = 21
        '
        'lvExplorer
        '
        Me.lvExplorer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvExplorer.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.expcol1, Me.expcol2, Me.expcol3, Me.expcol4})
        Me.lvExplorer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lvExplorer.Location = New System.Drawing.Point(0, 0)
        Me.lvExplorer.MultiSelect = False
        Me.lvExplorer.Name = "lvExplorer"
        Me.lvExplorer.Size = New System.Drawing.Size(553, 356)
        Me.lvExplorer.TabIndex = 65
        Me.lvExplorer.UseCompatibleStateImageBehavior = False
        Me.lvExplorer.View = System.Windows.Forms.View.Details
        '
        'expcol1
        '
        Me.expcol1.Text = "이름"
        Me.expcol1.Width = 200
        '
        'expcol2
        '
        Me.expcol2.Text = "크기"
        Me.expcol2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.expcol2.Width = 100
        '
        'expcol3
        '
        Me.expcol3.Text = "종류"
        Me.expcol3.Width = 80
        '
        'expcol4
        '
        Me.expcol4.Text = "특성"
        Me.expcol4.Width = 80
        '
        'panSub
        '
        Me.panSub.Controls.Add(Me.btnCancel)
        Me.panSub.Controls.Add(Me.btnOk)
        Me.panSub.Controls.Add(Me.comDir)
        Me.panSub.Controls.Add(Me.Label2)
        Me.panSub.Controls.Add(Me.txtDir)
        Me.panSub.Controls.Add(Me.Label1)
        Me.panSub.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panSub.Location = New System.Drawing.Point(3, 365)
        Me.panSub.Name = "panSub"
        Me.panSub.Size = New System.Drawing.Size(702, 114)
        Me.panSub.TabIndex = 68
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(618, 79)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(537, 79)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "저장(&S)"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'comDir
        '
        Me.comDir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comDir.FormattingEnabled = True
        Me.comDir.Items.AddRange(New Object() {"가상 디스크 파일 (*.vhd)"})
        Me.comDir.Location = New System.Drawing.Point(133, 41)
        Me.comDir.Name = "comDir"
        Me.comDir.Size = New System.Drawing.Size(560, 20)
        Me.comDir.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(50, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "파일 형식(&T)"
        '
        'txtDir
        '
        Me.txtDir.Location = New System.Drawing.Point(133, 14)
        Me.txtDir.Name = "txtDir"
        Me.txtDir.Size = New System.Drawing.Size(560, 21)
        Me.txtDir.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(50, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "파일 이름(&N)"
        '
        'cmenuFolder
        '
        Me.cmenuFolder.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuView, Me.mnuSort, Me.mnuGroup, Me.mnuRefresh, Me.ToolStripSeparator1, Me.mnuPaste, Me.mnuPaste2, Me.ToolStripSeparator2, Me.mnuSend, Me.ToolStripSeparator3, Me.mnuDel, Me.mnuRename, Me.ToolStripSeparator5, Me.mnuNew, Me.ToolStripSeparator4, Me.mnuProp})
        Me.cmenuFolder.Name = "cmenuFolder"
        Me.cmenuFolder.Size = New System.Drawing.Size(175, 298)
        '
        'mnuView
        '
        Me.mnuView.Enabled = False
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(174, 22)
        Me.mnuView.Text = "보기"
        '
        'mnuSort
        '
        Me.mnuSort.Enabled = False
        Me.mnuSort.Name = "mnuSort"
        Me.mnuSort.Size = New System.Drawing.Size(174, 22)
        Me.mnuSort.Text = "정렬 기준"
        '
        'mnuNew
        '
        Me.mnuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewFolder, Me.mnuNewLink, Me.ToolStripSeparator6, Me.mnuNewText})
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.Size = New System.Drawing.Size(174, 22)
        Me.mnuNew.Text = "새로 만들기(N)"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(171, 6)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        'mnuSend
        '
        Me.mnuSend.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuSendNot, Me.mnuSendHome, Me.mnuSendHome2, Me.mnuSendSpec})
        Me.mnuSend.Enabled = False
        Me.mnuSend.Name = "mnuSend"
        Me.mnuSend.Size = New System.Drawing.Size(174, 22)
        Me.mnuSend.Text = "공유 대상"
        '
        'mnuSendHome
        '
        Me.mnuSendHome.Name = "mnuSendHome"
        Me.mnuSendHome.Size = New System.Drawing.Size(179, 22)
        Me.mnuSendHome.Text = "홈 그룹 (읽기)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'mnuPaste2
        '
        Me.mnuPaste2.Enabled = False
        Me.mnuPaste2.Name = "mnuPaste2"
        Me.mnuPaste2.Size = New System.Drawing.Size(174, 22)
        Me.mnuPaste2.Text = "바로가기 붙혀넣기"
        '
        'mnuPaste
        '
        Me.mnuPaste.Enabled = False
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.Size = New System.Drawing.Size(174, 22)
        Me.mnuPaste.Text = "붙혀넣기(P)"
        '
        'mnuDel
        '
        Me.mnuDel.Font = New System.Drawing.Font("굴림", 9.0!)
        Me.mnuDel.Name = "mnuDel"
        Me.mnuDel.Size = New System.Drawing.Size(174, 22)
        Me.mnuDel.Text = "삭제(D)"
        '
        'mnuRename
        '
        Me.mnuRename.Enabled = False
        Me.mnuRename.Name = "mnuRename"
        Me.mnuRename.Size = New System.Drawing.Size(174, 22)
        Me.mnuRename.Text = "이름 바꾸기(M)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(171, 6)
        '
        'mnuProp
        '
        Me.mnuProp.Enabled = False
        Me.mnuProp.Name = "mnuProp"
        Me.mnuProp.Size = New System.Drawing.Size(174, 22)
        Me.mnuProp.Text = "속성(R)"
        '
        'mnuNewFolder
        '
        Me.mnuNewFolder.Image = CType(resources.GetObject("mnuNewFolder.Image"), System.Drawing.Image)
        Me.mnuNewFolder.Name = "mnuNewFolder"
        Me.mnuNewFolder.Size = New System.Drawing.Size(152, 22)
        Me.mnuNewFolder.Text = "폴더"
        '
        'mnuNewLink
        '
        Me.mnuNewLink.Enabled = False
        Me.mnuNewLink.Image = CType(resources.GetObject("mnuNewLink.Image"), System.Drawing.Image)
        Me.mnuNewLink.Name = "mnuNewLink"
        Me.mnuNewLink.Size = New System.Drawing.Size(152, 22)
        Me.mnuNewLink.Text = "바로가기"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(149, 6)
        '
        'mnuNewText
        '
        Me.mnuNewText.Enabled = False
        Me.mnuNewText.Image = CType(resources.GetObject("mnuNewText.Image"), System.Drawing.Image)
        Me.mnuNewText.Name = "mnuNewText"
        Me.mnuNewText.Size = New System.Drawing.Size(152, 22)
        Me.mnuNewText.Text = "텍스트 문서"
        '
        'mnuGroup
        '
        Me.mnuGroup.Enabled = False
        Me.mnuGroup.Name = "mnuGroup"
        Me.mnuGroup.Size = New System.Drawing.Size(174, 22)
        Me.mnuGroup.Text = "묶는 방법"
        '
        'mnuRefresh
        '
        Me.mnuRefresh.Enabled = False
        Me.mnuRefresh.Name = "mnuRefresh"
        Me.mnuRefresh.Size = New System.Drawing.Size(174, 22)
        Me.mnuRefresh.Text = "새로 고침"
        '
        'mnuSendNot
        '
        Me.mnuSendNot.Name = "mnuSendNot"
        Me.mnuSendNot.Size = New System.Drawing.Size(179, 22)
        Me.mnuSendNot.Text = "없음"
        '
        'mnuSendHome2
        '
        Me.mnuSendHome2.Name = "mnuSendHome2"
        Me.mnuSendHome2.Size = New System.Drawing.Size(179, 22)
        Me.mnuSendHome2.Text = "홈 그룹 (읽기/쓰기)"
        '
        'mnuSendSpec
        '
        Me.mnuSendSpec.Name = "mnuSendSpec"
        Me.mnuSendSpec.Size = New System.Drawing.Size(179, 22)
        Me.mnuSendSpec.Text = "특정 사용자 ..."
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        'frmDir
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(708, 482)
        Me.Controls.Add(Me.tpanMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDir"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "찾아보기"
        Me.tpanMain.ResumeLayout(False)
        Me.spcExplorer.Panel1.ResumeLayout(False)
        Me.spcExplorer.Panel2.ResumeLayout(False)
        Me.spcExplorer.ResumeLayout(False)
        Me.panSub.ResumeLayout(False)
        Me.panSub.PerformLayout()
        Me.cmenuFolder.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tpanMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents spcExplorer As System.Windows.Forms.SplitContainer
    Friend WithEvents tvExplorer As System.Windows.Forms.TreeView
    Friend WithEvents lvExplorer As System.Windows.Forms.ListView
    Friend WithEvents expcol1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents expcol2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents expcol3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents expcol4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents panSub As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents comDir As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDir As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmenuFolder As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSort As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSend As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSendHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPaste2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRename As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuProp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewFolder As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewLink As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuNewText As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuGroup As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRefresh As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSendNot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSendHome2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSendSpec As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
End Class
