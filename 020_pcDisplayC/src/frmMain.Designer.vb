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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.panMain = New System.Windows.Forms.Panel
        Me.ilblProp = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnMonOk = New System.Windows.Forms.Button
        Me.btnMonSeek = New System.Windows.Forms.Button
        Me.panDisplay = New System.Windows.Forms.Panel
        Me.picMon2 = New System.Windows.Forms.PictureBox
        Me.picMon1 = New System.Windows.Forms.PictureBox
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.comName1 = New System.Windows.Forms.ComboBox
        Me.panDis2 = New System.Windows.Forms.Panel
        Me.comHV2 = New System.Windows.Forms.ComboBox
        Me.comSize2 = New System.Windows.Forms.ComboBox
        Me.panDis1 = New System.Windows.Forms.Panel
        Me.comHV1 = New System.Windows.Forms.ComboBox
        Me.comSize1 = New System.Windows.Forms.ComboBox
        Me.lblPrimary = New System.Windows.Forms.Label
        Me.chkPrimary = New System.Windows.Forms.CheckBox
        Me.lblValue4 = New System.Windows.Forms.Label
        Me.comMulti = New System.Windows.Forms.ComboBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.panMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.panDisplay.SuspendLayout()
        CType(Me.picMon2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMon1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panDis2.SuspendLayout()
        Me.panDis1.SuspendLayout()
        Me.SuspendLayout()
        '
        'panMain
        '
        Me.panMain.BackColor = System.Drawing.Color.White
        Me.panMain.Controls.Add(Me.ilblProp)
        Me.panMain.Controls.Add(Me.Label4)
        Me.panMain.Controls.Add(Me.Label3)
        Me.panMain.Controls.Add(Me.Label2)
        Me.panMain.Controls.Add(Me.Panel1)
        Me.panMain.Controls.Add(Me.btnApply)
        Me.panMain.Controls.Add(Me.btnCancel)
        Me.panMain.Controls.Add(Me.btnOk)
        Me.panMain.Controls.Add(Me.Label1)
        Me.panMain.Controls.Add(Me.comName1)
        Me.panMain.Controls.Add(Me.panDis2)
        Me.panMain.Controls.Add(Me.panDis1)
        Me.panMain.Controls.Add(Me.lblPrimary)
        Me.panMain.Controls.Add(Me.chkPrimary)
        Me.panMain.Controls.Add(Me.lblValue4)
        Me.panMain.Controls.Add(Me.comMulti)
        Me.panMain.Controls.Add(Me.ShapeContainer1)
        Me.panMain.Location = New System.Drawing.Point(0, 0)
        Me.panMain.Margin = New System.Windows.Forms.Padding(0)
        Me.panMain.Name = "panMain"
        Me.panMain.Size = New System.Drawing.Size(760, 482)
        Me.panMain.TabIndex = 2
        '
        'ilblProp
        '
        Me.ilblProp.AutoSize = True
        Me.ilblProp.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ilblProp.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.ilblProp.Location = New System.Drawing.Point(593, 357)
        Me.ilblProp.Name = "ilblProp"
        Me.ilblProp.Size = New System.Drawing.Size(57, 12)
        Me.ilblProp.TabIndex = 65
        Me.ilblProp.TabStop = True
        Me.ilblProp.Text = "고급 설정"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(65, 259)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 23)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "방향(&O):"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label3.Location = New System.Drawing.Point(65, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(123, 23)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "해상도(&R):"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.Location = New System.Drawing.Point(65, 190)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 23)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "디스플레이(&S):"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnMonOk)
        Me.Panel1.Controls.Add(Me.btnMonSeek)
        Me.Panel1.Controls.Add(Me.panDisplay)
        Me.Panel1.Location = New System.Drawing.Point(67, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(609, 126)
        Me.Panel1.TabIndex = 61
        '
        'btnMonOk
        '
        Me.btnMonOk.Enabled = False
        Me.btnMonOk.Location = New System.Drawing.Point(510, 36)
        Me.btnMonOk.Name = "btnMonOk"
        Me.btnMonOk.Size = New System.Drawing.Size(75, 23)
        Me.btnMonOk.TabIndex = 63
        Me.btnMonOk.Text = "확인"
        Me.btnMonOk.UseVisualStyleBackColor = True
        '
        'btnMonSeek
        '
        Me.btnMonSeek.Location = New System.Drawing.Point(510, 7)
        Me.btnMonSeek.Name = "btnMonSeek"
        Me.btnMonSeek.Size = New System.Drawing.Size(75, 23)
        Me.btnMonSeek.TabIndex = 62
        Me.btnMonSeek.Text = "감지"
        Me.btnMonSeek.UseVisualStyleBackColor = True
        '
        'panDisplay
        '
        Me.panDisplay.Controls.Add(Me.picMon2)
        Me.panDisplay.Controls.Add(Me.picMon1)
        Me.panDisplay.Location = New System.Drawing.Point(5, 7)
        Me.panDisplay.Name = "panDisplay"
        Me.panDisplay.Size = New System.Drawing.Size(489, 112)
        Me.panDisplay.TabIndex = 61
        '
        'picMon2
        '
        Me.picMon2.Image = CType(resources.GetObject("picMon2.Image"), System.Drawing.Image)
        Me.picMon2.Location = New System.Drawing.Point(239, 7)
        Me.picMon2.Name = "picMon2"
        Me.picMon2.Size = New System.Drawing.Size(163, 102)
        Me.picMon2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMon2.TabIndex = 44
        Me.picMon2.TabStop = False
        '
        'picMon1
        '
        Me.picMon1.Image = CType(resources.GetObject("picMon1.Image"), System.Drawing.Image)
        Me.picMon1.Location = New System.Drawing.Point(49, 7)
        Me.picMon1.Name = "picMon1"
        Me.picMon1.Size = New System.Drawing.Size(163, 102)
        Me.picMon1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picMon1.TabIndex = 43
        Me.picMon1.TabStop = False
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(662, 437)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 58
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(581, 437)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 57
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(500, 437)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 56
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("돋움", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(64, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(174, 23)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "디스플레이 모양 변경"
        Me.Label1.Visible = False
        '
        'comName1
        '
        Me.comName1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comName1.FormattingEnabled = True
        Me.comName1.Location = New System.Drawing.Point(197, 188)
        Me.comName1.Name = "comName1"
        Me.comName1.Size = New System.Drawing.Size(359, 20)
        Me.comName1.TabIndex = 38
        '
        'panDis2
        '
        Me.panDis2.Controls.Add(Me.comHV2)
        Me.panDis2.Controls.Add(Me.comSize2)
        Me.panDis2.Location = New System.Drawing.Point(436, 221)
        Me.panDis2.Name = "panDis2"
        Me.panDis2.Size = New System.Drawing.Size(240, 64)
        Me.panDis2.TabIndex = 52
        Me.panDis2.Visible = False
        '
        'comHV2
        '
        Me.comHV2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comHV2.FormattingEnabled = True
        Me.comHV2.Items.AddRange(New Object() {"가로", "세로", "가로(대칭이동)", "세로(대칭이동)"})
        Me.comHV2.Location = New System.Drawing.Point(3, 38)
        Me.comHV2.Name = "comHV2"
        Me.comHV2.Size = New System.Drawing.Size(109, 20)
        Me.comHV2.TabIndex = 40
        '
        'comSize2
        '
        Me.comSize2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comSize2.FormattingEnabled = True
        Me.comSize2.Items.AddRange(New Object() {"1900x1200", "1680x1050", "1600x1200", "1600x900", "1440x900", "1280x1024", "1152x864", "1024x768", "800x600"})
        Me.comSize2.Location = New System.Drawing.Point(3, 4)
        Me.comSize2.Name = "comSize2"
        Me.comSize2.Size = New System.Drawing.Size(226, 20)
        Me.comSize2.TabIndex = 39
        '
        'panDis1
        '
        Me.panDis1.Controls.Add(Me.comHV1)
        Me.panDis1.Controls.Add(Me.comSize1)
        Me.panDis1.Location = New System.Drawing.Point(194, 221)
        Me.panDis1.Name = "panDis1"
        Me.panDis1.Size = New System.Drawing.Size(236, 68)
        Me.panDis1.TabIndex = 51
        '
        'comHV1
        '
        Me.comHV1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comHV1.FormattingEnabled = True
        Me.comHV1.Items.AddRange(New Object() {"가로", "세로", "가로(대칭이동)", "세로(대칭이동)"})
        Me.comHV1.Location = New System.Drawing.Point(3, 38)
        Me.comHV1.Name = "comHV1"
        Me.comHV1.Size = New System.Drawing.Size(109, 20)
        Me.comHV1.TabIndex = 40
        '
        'comSize1
        '
        Me.comSize1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comSize1.FormattingEnabled = True
        Me.comSize1.Items.AddRange(New Object() {"1900x1200", "1680x1050", "1600x1200", "1600x900", "1440x900", "1280x1024", "1152x864", "1024x768", "800x600"})
        Me.comSize1.Location = New System.Drawing.Point(3, 4)
        Me.comSize1.Name = "comSize1"
        Me.comSize1.Size = New System.Drawing.Size(226, 20)
        Me.comSize1.TabIndex = 39
        '
        'lblPrimary
        '
        Me.lblPrimary.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblPrimary.Location = New System.Drawing.Point(65, 333)
        Me.lblPrimary.Name = "lblPrimary"
        Me.lblPrimary.Size = New System.Drawing.Size(193, 23)
        Me.lblPrimary.TabIndex = 48
        Me.lblPrimary.Text = "현재 주 디스플레이입니다."
        Me.lblPrimary.Visible = False
        '
        'chkPrimary
        '
        Me.chkPrimary.AutoSize = True
        Me.chkPrimary.Location = New System.Drawing.Point(67, 333)
        Me.chkPrimary.Name = "chkPrimary"
        Me.chkPrimary.Size = New System.Drawing.Size(238, 16)
        Me.chkPrimary.TabIndex = 47
        Me.chkPrimary.Text = "이 디스플레이를 주 모니터로 만들기(K)"
        Me.chkPrimary.UseVisualStyleBackColor = True
        Me.chkPrimary.Visible = False
        '
        'lblValue4
        '
        Me.lblValue4.Font = New System.Drawing.Font("돋움", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblValue4.Location = New System.Drawing.Point(65, 295)
        Me.lblValue4.Name = "lblValue4"
        Me.lblValue4.Size = New System.Drawing.Size(123, 23)
        Me.lblValue4.TabIndex = 46
        Me.lblValue4.Text = "다중 디스플레이(M):"
        Me.lblValue4.Visible = False
        '
        'comMulti
        '
        Me.comMulti.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comMulti.FormattingEnabled = True
        Me.comMulti.Items.AddRange(New Object() {"디스플레이 복제", "디스플레이 확장", "1에만 바탕화면 표시", "2에만 바탕화면 표시"})
        Me.comMulti.Location = New System.Drawing.Point(196, 292)
        Me.comMulti.Name = "comMulti"
        Me.comMulti.Size = New System.Drawing.Size(224, 20)
        Me.comMulti.TabIndex = 45
        Me.comMulti.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(760, 482)
        Me.ShapeContainer1.TabIndex = 55
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.SystemColors.Control
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 70
        Me.LineShape2.X2 = 680
        Me.LineShape2.Y1 = 383
        Me.LineShape2.Y2 = 383
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.Control
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 0
        Me.LineShape1.X2 = 760
        Me.LineShape1.Y1 = 420
        Me.LineShape1.Y2 = 420
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(760, 481)
        Me.Controls.Add(Me.panMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "화면 해상도"
        Me.panMain.ResumeLayout(False)
        Me.panMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.panDisplay.ResumeLayout(False)
        CType(Me.picMon2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMon1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panDis2.ResumeLayout(False)
        Me.panDis1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panMain As System.Windows.Forms.Panel
    Friend WithEvents comName1 As System.Windows.Forms.ComboBox
    Friend WithEvents panDis2 As System.Windows.Forms.Panel
    Friend WithEvents comHV2 As System.Windows.Forms.ComboBox
    Friend WithEvents comSize2 As System.Windows.Forms.ComboBox
    Friend WithEvents panDis1 As System.Windows.Forms.Panel
    Friend WithEvents comHV1 As System.Windows.Forms.ComboBox
    Friend WithEvents comSize1 As System.Windows.Forms.ComboBox
    Friend WithEvents lblPrimary As System.Windows.Forms.Label
    Friend WithEvents chkPrimary As System.Windows.Forms.CheckBox
    Friend WithEvents lblValue4 As System.Windows.Forms.Label
    Friend WithEvents comMulti As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnMonOk As System.Windows.Forms.Button
    Friend WithEvents btnMonSeek As System.Windows.Forms.Button
    Friend WithEvents panDisplay As System.Windows.Forms.Panel
    Friend WithEvents picMon2 As System.Windows.Forms.PictureBox
    Friend WithEvents picMon1 As System.Windows.Forms.PictureBox
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ilblProp As System.Windows.Forms.LinkLabel
End Class
