<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStep3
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStep3))
        Me.lblStep3Title = New System.Windows.Forms.Label()
        Me.lblStep3Sub = New System.Windows.Forms.Label()
        Me.lvPic = New System.Windows.Forms.ListView()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.SuspendLayout()
        '
        'lblStep3Title
        '
        Me.lblStep3Title.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblStep3Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblStep3Title.Location = New System.Drawing.Point(35, 26)
        Me.lblStep3Title.Name = "lblStep3Title"
        Me.lblStep3Title.Size = New System.Drawing.Size(500, 16)
        Me.lblStep3Title.TabIndex = 0
        Me.lblStep3Title.Text = "사진 변경"
        '
        'lblStep3Sub
        '
        Me.lblStep3Sub.Location = New System.Drawing.Point(36, 60)
        Me.lblStep3Sub.Name = "lblStep3Sub"
        Me.lblStep3Sub.Size = New System.Drawing.Size(500, 30)
        Me.lblStep3Sub.TabIndex = 1
        Me.lblStep3Sub.Text = "새 사진을 선택하십시오."
        '
        'lvPic
        '
        Me.lvPic.LargeImageList = Me.imgList
        Me.lvPic.MultiSelect = False
        Me.lvPic.HideSelection = False
        Me.lvPic.Location = New System.Drawing.Point(38, 95)
        Me.lvPic.Name = "lvPic"
        Me.lvPic.Size = New System.Drawing.Size(502, 200)
        Me.lvPic.TabIndex = 2
        Me.lvPic.UseCompatibleStateImageBehavior = False
        '
        'btnOk
        '
        Me.btnOk.BackColor = System.Drawing.SystemColors.Control
        Me.btnOk.Location = New System.Drawing.Point(343, 320)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(110, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "사진 변경"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.Control
        Me.btnCancel.Location = New System.Drawing.Point(459, 320)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = False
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
        'frmStep3
        '
        Me.AcceptButton = Me.btnOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(584, 362)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.lvPic)
        Me.Controls.Add(Me.lblStep3Sub)
        Me.Controls.Add(Me.lblStep3Title)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmStep3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "사진 변경"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStep3Title As System.Windows.Forms.Label
    Friend WithEvents lblStep3Sub As System.Windows.Forms.Label
    Friend WithEvents lvPic As System.Windows.Forms.ListView
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents imgList As System.Windows.Forms.ImageList
End Class
