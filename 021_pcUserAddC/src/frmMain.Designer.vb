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
        Me.mnuMain = New System.Windows.Forms.MenuStrip()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFileClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblMainTitle = New System.Windows.Forms.Label()
        Me.lvUser = New System.Windows.Forms.ListView()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.lblMain01 = New System.Windows.Forms.LinkLabel()
        Me.lblMainidx = New System.Windows.Forms.Label()
        Me.mnuMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuMain
        '
        Me.mnuMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuFile})
        Me.mnuMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuMain.Name = "mnuMain"
        Me.mnuMain.Size = New System.Drawing.Size(584, 24)
        Me.mnuMain.TabIndex = 0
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
        'lblMainTitle
        '
        Me.lblMainTitle.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblMainTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMainTitle.Location = New System.Drawing.Point(35, 42)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(400, 16)
        Me.lblMainTitle.TabIndex = 1
        Me.lblMainTitle.Text = "변경할 계정을 선택하십시오."
        '
        'lvUser
        '
        Me.lvUser.Activation = System.Windows.Forms.ItemActivation.OneClick
        Me.lvUser.LargeImageList = Me.imgList
        Me.lvUser.Location = New System.Drawing.Point(37, 70)
        Me.lvUser.MultiSelect = False
        Me.lvUser.Name = "lvUser"
        Me.lvUser.Size = New System.Drawing.Size(503, 210)
        Me.lvUser.TabIndex = 2
        Me.lvUser.UseCompatibleStateImageBehavior = False
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "pcuser01.png")
        Me.imgList.Images.SetKeyName(1, "pcuser02.png")
        Me.imgList.Images.SetKeyName(2, "pcuser03.png")
        Me.imgList.Images.SetKeyName(3, "pcuser04.png")
        Me.imgList.Images.SetKeyName(4, "pcuser05.png")
        Me.imgList.Images.SetKeyName(5, "pcuser06.png")
        Me.imgList.Images.SetKeyName(6, "pcuser07.png")
        Me.imgList.Images.SetKeyName(7, "pcuser08.png")
        '
        'lblMain01
        '
        Me.lblMain01.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblMain01.AutoSize = True
        Me.lblMain01.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblMain01.Location = New System.Drawing.Point(36, 300)
        Me.lblMain01.Name = "lblMain01"
        Me.lblMain01.Size = New System.Drawing.Size(177, 12)
        Me.lblMain01.TabIndex = 3
        Me.lblMain01.TabStop = True
        Me.lblMain01.Text = "사용자 계정 컨트롤 설정 변경"
        '
        'lblMainidx
        '
        Me.lblMainidx.Location = New System.Drawing.Point(425, 337)
        Me.lblMainidx.Name = "lblMainidx"
        Me.lblMainidx.Size = New System.Drawing.Size(147, 16)
        Me.lblMainidx.TabIndex = 4
        Me.lblMainidx.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.lblMainidx)
        Me.Controls.Add(Me.lblMain01)
        Me.Controls.Add(Me.lvUser)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Controls.Add(Me.mnuMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.mnuMain
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "사용자 계정"
        Me.mnuMain.ResumeLayout(False)
        Me.mnuMain.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnuMain As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFileClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblMainTitle As System.Windows.Forms.Label
    Friend WithEvents lvUser As System.Windows.Forms.ListView
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents lblMain01 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblMainidx As System.Windows.Forms.Label
End Class
