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
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAction = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionDiskCheck = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionVHDmake = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionVHDcnn = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuActionDiskFirstSet = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionDrive = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuActionFormat = New System.Windows.Forms.ToolStripMenuItem()
        Me.spMain = New System.Windows.Forms.SplitContainer()
        Me.dgVolum = New System.Windows.Forms.DataGridView()
        Me.colVolum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDriveID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgDisk = New System.Windows.Forms.DataGridView()
        Me.colDDisk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDState = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mnuMain.SuspendLayout()
        Me.spMain.Panel1.SuspendLayout()
        Me.spMain.Panel2.SuspendLayout()
        Me.spMain.SuspendLayout()
        CType(Me.dgVolum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgDisk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile, Me.mnuAction})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(700, 24)
        Me.mnuMain.TabIndex = 0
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
        Me.mnuAction.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuActionDiskCheck, Me.mnuActionVHDmake, Me.mnuActionVHDcnn, Me.ToolStripSeparator2, Me.mnuActionDiskFirstSet, Me.mnuActionDrive, Me.mnuActionFormat})
        Me.mnuAction.Name = "mnuAction"
        Me.mnuAction.Size = New System.Drawing.Size(59, 20)
        Me.mnuAction.Text = "동작(&A)"
        '
        'mnuActionDiskCheck
        '
        Me.mnuActionDiskCheck.Name = "mnuActionDiskCheck"
        Me.mnuActionDiskCheck.Size = New System.Drawing.Size(250, 22)
        Me.mnuActionDiskCheck.Text = "디스크 다시 검사(&R)"
        '
        'mnuActionVHDmake
        '
        Me.mnuActionVHDmake.Name = "mnuActionVHDmake"
        Me.mnuActionVHDmake.Size = New System.Drawing.Size(250, 22)
        Me.mnuActionVHDmake.Text = "VHD 만들기"
        '
        'mnuActionVHDcnn
        '
        Me.mnuActionVHDcnn.Name = "mnuActionVHDcnn"
        Me.mnuActionVHDcnn.Size = New System.Drawing.Size(250, 22)
        Me.mnuActionVHDcnn.Text = "VHD 연결"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(247, 6)
        '
        'mnuActionDiskFirstSet
        '
        Me.mnuActionDiskFirstSet.Name = "mnuActionDiskFirstSet"
        Me.mnuActionDiskFirstSet.Size = New System.Drawing.Size(250, 22)
        Me.mnuActionDiskFirstSet.Text = "디스크 초기화(&I)"
        '
        'mnuActionDrive
        '
        Me.mnuActionDrive.Name = "mnuActionDrive"
        Me.mnuActionDrive.Size = New System.Drawing.Size(250, 22)
        Me.mnuActionDrive.Text = "드라이브 문자 및 경로 변경(&C)..."
        '
        'mnuActionFormat
        '
        Me.mnuActionFormat.Name = "mnuActionFormat"
        Me.mnuActionFormat.Size = New System.Drawing.Size(250, 22)
        Me.mnuActionFormat.Text = "포맷(&O)..."
        '
        'spMain
        '
        Me.spMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spMain.Location = New System.Drawing.Point(0, 24)
        Me.spMain.Name = "spMain"
        Me.spMain.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'spMain.Panel1
        '
        Me.spMain.Panel1.Controls.Add(Me.dgVolum)
        '
        'spMain.Panel2
        '
        Me.spMain.Panel2.Controls.Add(Me.dgDisk)
        Me.spMain.Size = New System.Drawing.Size(700, 346)
        Me.spMain.SplitterDistance = 160
        Me.spMain.TabIndex = 1
        '
        'dgVolum
        '
        Me.dgVolum.AllowUserToAddRows = False
        Me.dgVolum.AllowUserToDeleteRows = False
        Me.dgVolum.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgVolum.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colVolum, Me.colDriveID, Me.colFat, Me.colSize})
        Me.dgVolum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgVolum.Location = New System.Drawing.Point(0, 0)
        Me.dgVolum.MultiSelect = False
        Me.dgVolum.Name = "dgVolum"
        Me.dgVolum.ReadOnly = True
        Me.dgVolum.RowHeadersVisible = False
        Me.dgVolum.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgVolum.Size = New System.Drawing.Size(700, 160)
        Me.dgVolum.TabIndex = 0
        '
        'colVolum
        '
        Me.colVolum.HeaderText = "볼륨"
        Me.colVolum.Name = "colVolum"
        Me.colVolum.Width = 200
        '
        'colDriveID
        '
        Me.colDriveID.HeaderText = "드라이브"
        Me.colDriveID.Name = "colDriveID"
        '
        'colFat
        '
        Me.colFat.HeaderText = "파일 시스템"
        Me.colFat.Name = "colFat"
        '
        'colSize
        '
        Me.colSize.HeaderText = "용량"
        Me.colSize.Name = "colSize"
        '
        'dgDisk
        '
        Me.dgDisk.AllowUserToAddRows = False
        Me.dgDisk.AllowUserToDeleteRows = False
        Me.dgDisk.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgDisk.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDDisk, Me.colDType, Me.colDSize, Me.colDState})
        Me.dgDisk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDisk.Location = New System.Drawing.Point(0, 0)
        Me.dgDisk.MultiSelect = False
        Me.dgDisk.Name = "dgDisk"
        Me.dgDisk.ReadOnly = True
        Me.dgDisk.RowHeadersVisible = False
        Me.dgDisk.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgDisk.Size = New System.Drawing.Size(700, 182)
        Me.dgDisk.TabIndex = 0
        '
        'colDDisk
        '
        Me.colDDisk.HeaderText = "디스크"
        Me.colDDisk.Name = "colDDisk"
        '
        'colDType
        '
        Me.colDType.HeaderText = "종류"
        Me.colDType.Name = "colDType"
        '
        'colDSize
        '
        Me.colDSize.HeaderText = "용량"
        Me.colDSize.Name = "colDSize"
        '
        'colDState
        '
        Me.colDState.HeaderText = "상태"
        Me.colDState.Name = "colDState"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 370)
        Me.Controls.Add(Me.spMain)
        Me.Controls.Add(Me.mnuMain)
        Me.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.MainMenuStrip = Me.mnuMain
        Me.Name = "frmMain"
        Me.Text = "디스크 관리"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.spMain.Panel1.ResumeLayout(False)
        Me.spMain.Panel2.ResumeLayout(False)
        Me.spMain.ResumeLayout(False)
        CType(Me.dgVolum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgDisk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionDiskCheck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionVHDmake As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionVHDcnn As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuActionDiskFirstSet As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionDrive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuActionFormat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents spMain As System.Windows.Forms.SplitContainer
    Friend WithEvents dgVolum As System.Windows.Forms.DataGridView
    Friend WithEvents colVolum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDriveID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colFat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgDisk As System.Windows.Forms.DataGridView
    Friend WithEvents colDDisk As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDState As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
