<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStep7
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStep7))
        Me.lblStep702 = New System.Windows.Forms.LinkLabel()
        Me.lblStep708 = New System.Windows.Forms.LinkLabel()
        Me.lblStep707 = New System.Windows.Forms.LinkLabel()
        Me.lblStep706 = New System.Windows.Forms.LinkLabel()
        Me.lblStep705 = New System.Windows.Forms.LinkLabel()
        Me.lblStep704 = New System.Windows.Forms.LinkLabel()
        Me.lblStep703 = New System.Windows.Forms.LinkLabel()
        Me.lblStep701 = New System.Windows.Forms.LinkLabel()
        Me.lblStep7Title = New System.Windows.Forms.Label()
        Me.panUser = New System.Windows.Forms.Panel()
        Me.lblStep7Pass = New System.Windows.Forms.Label()
        Me.lblStep7Group = New System.Windows.Forms.Label()
        Me.lblStep7Name = New System.Windows.Forms.Label()
        Me.picStep7User = New System.Windows.Forms.PictureBox()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.lblMainidx = New System.Windows.Forms.Label()
        Me.panUser.SuspendLayout()
        CType(Me.picStep7User, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStep702
        '
        Me.lblStep702.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep702.AutoSize = True
        Me.lblStep702.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep702.Location = New System.Drawing.Point(36, 93)
        Me.lblStep702.Name = "lblStep702"
        Me.lblStep702.Size = New System.Drawing.Size(69, 12)
        Me.lblStep702.TabIndex = 28
        Me.lblStep702.TabStop = True
        Me.lblStep702.Text = "암호 만들기"
        Me.lblStep702.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep708
        '
        Me.lblStep708.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep708.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStep708.ImageIndex = 0
        Me.lblStep708.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep708.Location = New System.Drawing.Point(36, 268)
        Me.lblStep708.Name = "lblStep708"
        Me.lblStep708.Size = New System.Drawing.Size(198, 20)
        Me.lblStep708.TabIndex = 22
        Me.lblStep708.TabStop = True
        Me.lblStep708.Text = "다른 계정 관리"
        Me.lblStep708.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep707
        '
        Me.lblStep707.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep707.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStep707.ImageIndex = 0
        Me.lblStep707.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep707.Location = New System.Drawing.Point(36, 243)
        Me.lblStep707.Name = "lblStep707"
        Me.lblStep707.Size = New System.Drawing.Size(182, 20)
        Me.lblStep707.TabIndex = 21
        Me.lblStep707.TabStop = True
        Me.lblStep707.Text = "계정 삭제"
        Me.lblStep707.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep706
        '
        Me.lblStep706.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep706.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStep706.ImageIndex = 0
        Me.lblStep706.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep706.Location = New System.Drawing.Point(36, 217)
        Me.lblStep706.Name = "lblStep706"
        Me.lblStep706.Size = New System.Drawing.Size(182, 20)
        Me.lblStep706.TabIndex = 20
        Me.lblStep706.TabStop = True
        Me.lblStep706.Text = "계정 유형 변경"
        Me.lblStep706.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep705
        '
        Me.lblStep705.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep705.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStep705.ImageIndex = 0
        Me.lblStep705.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep705.Location = New System.Drawing.Point(36, 170)
        Me.lblStep705.Name = "lblStep705"
        Me.lblStep705.Size = New System.Drawing.Size(182, 20)
        Me.lblStep705.TabIndex = 19
        Me.lblStep705.TabStop = True
        Me.lblStep705.Text = "사진 변경"
        Me.lblStep705.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep704
        '
        Me.lblStep704.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep704.AutoSize = True
        Me.lblStep704.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep704.Location = New System.Drawing.Point(36, 146)
        Me.lblStep704.Name = "lblStep704"
        Me.lblStep704.Size = New System.Drawing.Size(57, 12)
        Me.lblStep704.TabIndex = 18
        Me.lblStep704.TabStop = True
        Me.lblStep704.Text = "암호 제거"
        Me.lblStep704.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep703
        '
        Me.lblStep703.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep703.AutoSize = True
        Me.lblStep703.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep703.Location = New System.Drawing.Point(36, 121)
        Me.lblStep703.Name = "lblStep703"
        Me.lblStep703.Size = New System.Drawing.Size(57, 12)
        Me.lblStep703.TabIndex = 17
        Me.lblStep703.TabStop = True
        Me.lblStep703.Text = "암호 변경"
        Me.lblStep703.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep701
        '
        Me.lblStep701.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lblStep701.AutoSize = True
        Me.lblStep701.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lblStep701.Location = New System.Drawing.Point(36, 66)
        Me.lblStep701.Name = "lblStep701"
        Me.lblStep701.Size = New System.Drawing.Size(85, 12)
        Me.lblStep701.TabIndex = 16
        Me.lblStep701.TabStop = True
        Me.lblStep701.Text = "계정 이름 변경"
        Me.lblStep701.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep7Title
        '
        Me.lblStep7Title.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep7Title.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep7Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStep7Title.Location = New System.Drawing.Point(35, 26)
        Me.lblStep7Title.Name = "lblStep7Title"
        Me.lblStep7Title.Size = New System.Drawing.Size(255, 16)
        Me.lblStep7Title.TabIndex = 78
        Me.lblStep7Title.Text = "계정 변경"
        Me.lblStep7Title.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'panUser
        '
        Me.panUser.BackgroundImage = CType(resources.GetObject("panUser.BackgroundImage"), System.Drawing.Image)
        Me.panUser.Controls.Add(Me.lblStep7Pass)
        Me.panUser.Controls.Add(Me.lblStep7Group)
        Me.panUser.Controls.Add(Me.lblStep7Name)
        Me.panUser.Controls.Add(Me.picStep7User)
        Me.panUser.Location = New System.Drawing.Point(298, 55)
        Me.panUser.Margin = New System.Windows.Forms.Padding(0)
        Me.panUser.Name = "panUser"
        Me.panUser.Size = New System.Drawing.Size(242, 89)
        Me.panUser.TabIndex = 27
        '
        'lblStep7Pass
        '
        Me.lblStep7Pass.BackColor = System.Drawing.Color.Transparent
        Me.lblStep7Pass.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep7Pass.Location = New System.Drawing.Point(83, 54)
        Me.lblStep7Pass.Name = "lblStep7Pass"
        Me.lblStep7Pass.Size = New System.Drawing.Size(147, 16)
        Me.lblStep7Pass.TabIndex = 35
        Me.lblStep7Pass.Text = "암호 사용"
        Me.lblStep7Pass.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep7Group
        '
        Me.lblStep7Group.BackColor = System.Drawing.Color.Transparent
        Me.lblStep7Group.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep7Group.Location = New System.Drawing.Point(83, 35)
        Me.lblStep7Group.Name = "lblStep7Group"
        Me.lblStep7Group.Size = New System.Drawing.Size(147, 16)
        Me.lblStep7Group.TabIndex = 34
        Me.lblStep7Group.Text = "Administrator"
        Me.lblStep7Group.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep7Name
        '
        Me.lblStep7Name.BackColor = System.Drawing.Color.Transparent
        Me.lblStep7Name.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblStep7Name.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep7Name.Location = New System.Drawing.Point(83, 16)
        Me.lblStep7Name.Name = "lblStep7Name"
        Me.lblStep7Name.Size = New System.Drawing.Size(147, 16)
        Me.lblStep7Name.TabIndex = 33
        Me.lblStep7Name.Text = "MyPC"
        Me.lblStep7Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picStep7User
        '
        Me.picStep7User.Cursor = System.Windows.Forms.Cursors.Default
        Me.picStep7User.Location = New System.Drawing.Point(20, 20)
        Me.picStep7User.Name = "picStep7User"
        Me.picStep7User.Size = New System.Drawing.Size(48, 48)
        Me.picStep7User.TabIndex = 32
        Me.picStep7User.TabStop = False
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
        'lblMainidx
        '
        Me.lblMainidx.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMainidx.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblMainidx.Location = New System.Drawing.Point(425, 337)
        Me.lblMainidx.Name = "lblMainidx"
        Me.lblMainidx.Size = New System.Drawing.Size(147, 16)
        Me.lblMainidx.TabIndex = 79
        Me.lblMainidx.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMainidx.Visible = False
        '
        'frmStep7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.lblMainidx)
        Me.Controls.Add(Me.lblStep7Title)
        Me.Controls.Add(Me.lblStep702)
        Me.Controls.Add(Me.panUser)
        Me.Controls.Add(Me.lblStep708)
        Me.Controls.Add(Me.lblStep707)
        Me.Controls.Add(Me.lblStep706)
        Me.Controls.Add(Me.lblStep705)
        Me.Controls.Add(Me.lblStep704)
        Me.Controls.Add(Me.lblStep703)
        Me.Controls.Add(Me.lblStep701)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStep7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "계정 변경"
        Me.panUser.ResumeLayout(False)
        CType(Me.picStep7User, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStep702 As System.Windows.Forms.LinkLabel
    Friend WithEvents panUser As System.Windows.Forms.Panel
    Friend WithEvents lblStep7Pass As System.Windows.Forms.Label
    Friend WithEvents lblStep7Group As System.Windows.Forms.Label
    Friend WithEvents lblStep7Name As System.Windows.Forms.Label
    Friend WithEvents picStep7User As System.Windows.Forms.PictureBox
    Friend WithEvents lblStep708 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep707 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep706 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep705 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep704 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep703 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep701 As System.Windows.Forms.LinkLabel
    Friend WithEvents lblStep7Title As System.Windows.Forms.Label
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents lblMainidx As System.Windows.Forms.Label
End Class
