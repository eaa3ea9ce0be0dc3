<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisplayProp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDisplayProp))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblAdaptinfo2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lblAdaptinfo1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblAdapt = New System.Windows.Forms.Label()
        Me.btnAdapt = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnSizeMode = New System.Windows.Forms.Button()
        Me.tabP2 = New System.Windows.Forms.TabPage()
        Me.comMonColor = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.chkMonitor = New System.Windows.Forms.CheckBox()
        Me.comMonitor = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblMonitor = New System.Windows.Forms.Label()
        Me.btnMonitor = New System.Windows.Forms.Button()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.tabP3 = New System.Windows.Forms.TabPage()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.tabP4 = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Controls.Add(Me.tabP4)
        Me.tabMain.Location = New System.Drawing.Point(13, 13)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(449, 366)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.GroupBox2)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Controls.Add(Me.btnSizeMode)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(441, 340)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "어뎁터"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblAdaptinfo2)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.lblAdaptinfo1)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(7, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(428, 210)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "어뎁터 정보"
        '
        'lblAdaptinfo2
        '
        Me.lblAdaptinfo2.Location = New System.Drawing.Point(119, 51)
        Me.lblAdaptinfo2.Name = "lblAdaptinfo2"
        Me.lblAdaptinfo2.Size = New System.Drawing.Size(294, 17)
        Me.lblAdaptinfo2.TabIndex = 8
        Me.lblAdaptinfo2.Text = "GeForce"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(119, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(294, 17)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Intergrated RAMDAC"
        '
        'lblAdaptinfo1
        '
        Me.lblAdaptinfo1.Location = New System.Drawing.Point(119, 17)
        Me.lblAdaptinfo1.Name = "lblAdaptinfo1"
        Me.lblAdaptinfo1.Size = New System.Drawing.Size(294, 17)
        Me.lblAdaptinfo1.TabIndex = 6
        Me.lblAdaptinfo1.Text = "GeForce"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(9, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(333, 115)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "BIOS 정보 :      Version 60.84.5e.0.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "사용 가능한 총 그래픽 메모리:      1023MB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "전용 비디오 메모리:                256MB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "시스템 비디오 메모리:              0MB" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "공유 시스템 메모리:                767MB"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(9, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 17)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "어뎁터 문자열:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(9, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 17)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "DAC 종류:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(9, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 17)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "칩 종류:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblAdapt)
        Me.GroupBox1.Controls.Add(Me.btnAdapt)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 83)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "어뎁터 종류"
        '
        'lblAdapt
        '
        Me.lblAdapt.Location = New System.Drawing.Point(66, 18)
        Me.lblAdapt.Name = "lblAdapt"
        Me.lblAdapt.Size = New System.Drawing.Size(347, 23)
        Me.lblAdapt.TabIndex = 2
        Me.lblAdapt.Text = "NVIDIA"
        '
        'btnAdapt
        '
        Me.btnAdapt.Enabled = False
        Me.btnAdapt.Location = New System.Drawing.Point(338, 54)
        Me.btnAdapt.Name = "btnAdapt"
        Me.btnAdapt.Size = New System.Drawing.Size(75, 23)
        Me.btnAdapt.TabIndex = 1
        Me.btnAdapt.Text = "속성(&P)"
        Me.btnAdapt.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(33, 31)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnSizeMode
        '
        Me.btnSizeMode.Location = New System.Drawing.Point(7, 312)
        Me.btnSizeMode.Name = "btnSizeMode"
        Me.btnSizeMode.Size = New System.Drawing.Size(129, 23)
        Me.btnSizeMode.TabIndex = 1
        Me.btnSizeMode.Text = "모든 모드 표시(&L)"
        Me.btnSizeMode.UseVisualStyleBackColor = True
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.comMonColor)
        Me.tabP2.Controls.Add(Me.Label7)
        Me.tabP2.Controls.Add(Me.GroupBox4)
        Me.tabP2.Controls.Add(Me.GroupBox3)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(441, 340)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "모니터"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'comMonColor
        '
        Me.comMonColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comMonColor.FormattingEnabled = True
        Me.comMonColor.Items.AddRange(New Object() {"트루 컬러(32비트)", "하이 컬러(16비트)", "256색"})
        Me.comMonColor.Location = New System.Drawing.Point(17, 307)
        Me.comMonColor.Name = "comMonColor"
        Me.comMonColor.Size = New System.Drawing.Size(151, 20)
        Me.comMonColor.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 289)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 17)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "색(&C):"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.chkMonitor)
        Me.GroupBox4.Controls.Add(Me.comMonitor)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 95)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(428, 175)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "모니터 설정"
        '
        'chkMonitor
        '
        Me.chkMonitor.AutoSize = True
        Me.chkMonitor.Checked = True
        Me.chkMonitor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkMonitor.Location = New System.Drawing.Point(11, 75)
        Me.chkMonitor.Name = "chkMonitor"
        Me.chkMonitor.Size = New System.Drawing.Size(240, 16)
        Me.chkMonitor.TabIndex = 7
        Me.chkMonitor.Text = "이 모니터가 표시할 수 없는 모드 숨기기"
        Me.chkMonitor.UseVisualStyleBackColor = True
        '
        'comMonitor
        '
        Me.comMonitor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comMonitor.FormattingEnabled = True
        Me.comMonitor.Items.AddRange(New Object() {"59Hz", "60Hz"})
        Me.comMonitor.Location = New System.Drawing.Point(11, 43)
        Me.comMonitor.Name = "comMonitor"
        Me.comMonitor.Size = New System.Drawing.Size(376, 20)
        Me.comMonitor.TabIndex = 6
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(9, 97)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(404, 59)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "이 확인란의 선탹을 해제하면 모니터가 올바르게 표시할 수 없는 모드를 선택하게 될 수도 있습니다. 이런 경우 화면이 올바르게 표시되지 않거나 하드웨어에 손상을 줄 수도 있습니다."
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(9, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 17)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "화면 재생 빈도(&S):"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblMonitor)
        Me.GroupBox3.Controls.Add(Me.btnMonitor)
        Me.GroupBox3.Controls.Add(Me.PictureBox3)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(428, 83)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "모니터 종류"
        '
        'lblMonitor
        '
        Me.lblMonitor.Location = New System.Drawing.Point(66, 18)
        Me.lblMonitor.Name = "lblMonitor"
        Me.lblMonitor.Size = New System.Drawing.Size(347, 23)
        Me.lblMonitor.TabIndex = 2
        Me.lblMonitor.Text = "NVIDIA"
        '
        'btnMonitor
        '
        Me.btnMonitor.Enabled = False
        Me.btnMonitor.Location = New System.Drawing.Point(338, 54)
        Me.btnMonitor.Name = "btnMonitor"
        Me.btnMonitor.Size = New System.Drawing.Size(75, 23)
        Me.btnMonitor.TabIndex = 1
        Me.btnMonitor.Text = "속성(&P)"
        Me.btnMonitor.UseVisualStyleBackColor = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(11, 18)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.Label11)
        Me.tabP3.Controls.Add(Me.PictureBox4)
        Me.tabP3.Controls.Add(Me.Button2)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(441, 340)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "문제 해결"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(74, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(346, 62)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "현재 디스플레이 드라이버에서 설정을 변경할 수 있도록 허용하는 경우에는 이 단추를 클릭하여 컴퓨터 다스플레이 문제를 해결 하십시오."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(19, 15)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 0
        Me.PictureBox4.TabStop = False
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(76, 80)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(105, 23)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "설정 변경(&C)"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'tabP4
        '
        Me.tabP4.Controls.Add(Me.Label8)
        Me.tabP4.Controls.Add(Me.PictureBox5)
        Me.tabP4.Controls.Add(Me.Button3)
        Me.tabP4.Location = New System.Drawing.Point(4, 22)
        Me.tabP4.Name = "tabP4"
        Me.tabP4.Size = New System.Drawing.Size(441, 340)
        Me.tabP4.TabIndex = 3
        Me.tabP4.Text = "색 관리"
        Me.tabP4.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(70, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(347, 31)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "색 관리 설정을 조정하려면 [색 관리]를 클릭하십시오."
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(15, 14)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(33, 31)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 3
        Me.PictureBox5.TabStop = False
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(72, 48)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(240, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "색 관리(&M)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(66, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(347, 23)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "NVIDIA"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(338, 54)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "속성(&P)"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(11, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 31)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'btnApply
        '
        Me.btnApply.Location = New System.Drawing.Point(387, 385)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 61
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(306, 385)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 60
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(225, 385)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 59
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmDisplayProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(471, 418)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDisplayProp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "일반 PnP 모니터 및 VGA 속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP2.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP3.ResumeLayout(False)
        Me.tabP3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP4.ResumeLayout(False)
        Me.tabP4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents tabP4 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblAdapt As System.Windows.Forms.Label
    Friend WithEvents btnAdapt As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAdaptinfo2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblAdaptinfo1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnSizeMode As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMonitor As System.Windows.Forms.Label
    Friend WithEvents btnMonitor As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents comMonitor As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents comMonColor As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents chkMonitor As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
End Class
