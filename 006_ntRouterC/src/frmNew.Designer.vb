<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNew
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"로컬 영역 연결", "Realtek 8139(A) PIC Fast Ethernet Adapter", "192.168.0.10"}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"로컬 영역 연결2", "3Com Officeconnect NIC (3CSSOHO-TX)", "203.0.113.80"}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew))
        Me.panStep1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.panStep2 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rdoStep2E = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rdoStep2D = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.rdoStep2C = New System.Windows.Forms.RadioButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rdoStep2B = New System.Windows.Forms.RadioButton()
        Me.rdoStep2A = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.panStep3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lvStep3 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.rdoStep3B = New System.Windows.Forms.RadioButton()
        Me.rdoStep3A = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.panStep4 = New System.Windows.Forms.Panel()
        Me.txtStep4 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.panStep1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.panStep3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.panStep4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panStep1
        '
        Me.panStep1.BackColor = System.Drawing.Color.White
        Me.panStep1.Controls.Add(Me.Label2)
        Me.panStep1.Controls.Add(Me.Label1)
        Me.panStep1.Controls.Add(Me.PictureBox1)
        Me.panStep1.Location = New System.Drawing.Point(375, 389)
        Me.panStep1.Name = "panStep1"
        Me.panStep1.Size = New System.Drawing.Size(214, 16)
        Me.panStep1.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(206, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(359, 119)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "이 마법사는 서버에서 다른 네트워크에 연결할 수 있고 원격 클라이언트가 서버에 연결할 수 있게 서버를 설치하도록 도와 줍니" & _
            "다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "계속하려면 [다음]을 클릭하십시오."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(205, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(337, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "라우팅 및 원격 액세스 서버 설치 마법사 시작"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(158, 317)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(514, 330)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(419, 330)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 10
        Me.btnNext.Text = "다음(&N) >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(344, 330)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 9
        Me.btnBack.Text = "< 뒤로(&B)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'panStep2
        '
        Me.panStep2.BackColor = System.Drawing.Color.White
        Me.panStep2.Controls.Add(Me.Panel4)
        Me.panStep2.Controls.Add(Me.Label12)
        Me.panStep2.Controls.Add(Me.Label13)
        Me.panStep2.Location = New System.Drawing.Point(344, 411)
        Me.panStep2.Name = "panStep2"
        Me.panStep2.Size = New System.Drawing.Size(64, 27)
        Me.panStep2.TabIndex = 13
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.Control
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.rdoStep2E)
        Me.Panel4.Controls.Add(Me.Label6)
        Me.Panel4.Controls.Add(Me.rdoStep2D)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.rdoStep2C)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.rdoStep2B)
        Me.Panel4.Controls.Add(Me.rdoStep2A)
        Me.Panel4.Location = New System.Drawing.Point(0, 60)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(603, 259)
        Me.Panel4.TabIndex = 3
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(66, 214)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(489, 25)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "라우팅 및 원격 액세스에 사용할 수 있는 기능 조합을 선택합니다."
        '
        'rdoStep2E
        '
        Me.rdoStep2E.AutoSize = True
        Me.rdoStep2E.Enabled = False
        Me.rdoStep2E.Location = New System.Drawing.Point(51, 195)
        Me.rdoStep2E.Name = "rdoStep2E"
        Me.rdoStep2E.Size = New System.Drawing.Size(134, 16)
        Me.rdoStep2E.TabIndex = 19
        Me.rdoStep2E.Text = "사용자 지정 구성(&C)"
        Me.rdoStep2E.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(65, 177)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(489, 25)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "이 네트워크를 지점에 있는 네트워크와 같은 원격 네트워크와 연결합니다."
        '
        'rdoStep2D
        '
        Me.rdoStep2D.AutoSize = True
        Me.rdoStep2D.Enabled = False
        Me.rdoStep2D.Location = New System.Drawing.Point(50, 158)
        Me.rdoStep2D.Name = "rdoStep2D"
        Me.rdoStep2D.Size = New System.Drawing.Size(257, 16)
        Me.rdoStep2D.TabIndex = 17
        Me.rdoStep2D.Text = "두 개의 개인 네트워크 사이의 보안 연결(&S)"
        Me.rdoStep2D.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(66, 130)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(489, 25)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "원격 클라이언트가 인터넷을 통해 이 서버에 연결하고 로컬 클라이언트가 하나의 공용 IP 주소를 사용하여 인터넷에 연결할" & _
            " " & "수 있도록 합니다."
        '
        'rdoStep2C
        '
        Me.rdoStep2C.AutoSize = True
        Me.rdoStep2C.Enabled = False
        Me.rdoStep2C.Location = New System.Drawing.Point(51, 111)
        Me.rdoStep2C.Name = "rdoStep2C"
        Me.rdoStep2C.Size = New System.Drawing.Size(225, 16)
        Me.rdoStep2C.TabIndex = 15
        Me.rdoStep2C.Text = "VPN(가상 사설망) 액세스 및 NAT(&V)"
        Me.rdoStep2C.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(66, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(489, 25)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "내부 클라이언트가 하나의 공용 IP 주소를 사용하여 인터넷에 연결할 수 있도록 합니다."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(66, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(489, 25)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "원격 클라이언트가 전화 접속 연결 또는 보안된 VPN(가상 사설망) 인터넷 연결을 사용하여 이 서버에 연결할 수 있도록 합니" & _
            "다."
        '
        'rdoStep2B
        '
        Me.rdoStep2B.AutoSize = True
        Me.rdoStep2B.Checked = True
        Me.rdoStep2B.Location = New System.Drawing.Point(51, 64)
        Me.rdoStep2B.Name = "rdoStep2B"
        Me.rdoStep2B.Size = New System.Drawing.Size(180, 16)
        Me.rdoStep2B.TabIndex = 12
        Me.rdoStep2B.TabStop = True
        Me.rdoStep2B.Text = "NAT(네트워크 주소 변환)(&E)"
        Me.rdoStep2B.UseVisualStyleBackColor = True
        '
        'rdoStep2A
        '
        Me.rdoStep2A.AutoSize = True
        Me.rdoStep2A.Enabled = False
        Me.rdoStep2A.Location = New System.Drawing.Point(51, 12)
        Me.rdoStep2A.Name = "rdoStep2A"
        Me.rdoStep2A.Size = New System.Drawing.Size(224, 16)
        Me.rdoStep2A.TabIndex = 11
        Me.rdoStep2A.Text = "원격 액세스(전화 접속 또는 VPN)(&R)"
        Me.rdoStep2A.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(49, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(489, 25)
        Me.Label12.TabIndex = 2
        Me.Label12.Text = "다음 서비스 조합을 사용하거나 사용자가 이 서버의 설정을 지정할 수 있습니다.."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label13.Location = New System.Drawing.Point(23, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 12)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "구성"
        '
        'panStep3
        '
        Me.panStep3.BackColor = System.Drawing.Color.White
        Me.panStep3.Controls.Add(Me.Panel2)
        Me.panStep3.Controls.Add(Me.Label15)
        Me.panStep3.Controls.Add(Me.Label16)
        Me.panStep3.Location = New System.Drawing.Point(32, 12)
        Me.panStep3.Name = "panStep3"
        Me.panStep3.Size = New System.Drawing.Size(497, 249)
        Me.panStep3.TabIndex = 14
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.Controls.Add(Me.lvStep3)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.rdoStep3B)
        Me.Panel2.Controls.Add(Me.rdoStep3A)
        Me.Panel2.Location = New System.Drawing.Point(0, 60)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(603, 259)
        Me.Panel2.TabIndex = 3
        '
        'lvStep3
        '
        Me.lvStep3.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvStep3.FullRowSelect = True
        Me.lvStep3.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2})
        Me.lvStep3.Location = New System.Drawing.Point(71, 34)
        Me.lvStep3.MultiSelect = False
        Me.lvStep3.Name = "lvStep3"
        Me.lvStep3.Size = New System.Drawing.Size(493, 102)
        Me.lvStep3.TabIndex = 14
        Me.lvStep3.UseCompatibleStateImageBehavior = False
        Me.lvStep3.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "이름"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "설명"
        Me.ColumnHeader2.Width = 150
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "IP 주소"
        Me.ColumnHeader3.Width = 150
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(69, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(495, 56)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "클라이언트가 인터넷을 사용할 때 필요 시 전화 접속 인터페이스가 활성화됩니다. 이 서버가 모뎀이나 PPPoE(Point-to-P" & _
            "rotocol over Ethernet)를 사용하여 연결하는 경우 이 옵션을 선택" & _
            "하십시오. 이 마법사가 끝나면 필요 시 전화 접속 인터페이스 마법사가 시작됩니다."
        '
        'rdoStep3B
        '
        Me.rdoStep3B.AutoSize = True
        Me.rdoStep3B.Enabled = False
        Me.rdoStep3B.Location = New System.Drawing.Point(51, 142)
        Me.rdoStep3B.Name = "rdoStep3B"
        Me.rdoStep3B.Size = New System.Drawing.Size(357, 16)
        Me.rdoStep3B.TabIndex = 12
        Me.rdoStep3B.Text = "인터넷으로의 필요 시 전화 접속 인터페이스를 새로 만들기(&D)"
        Me.rdoStep3B.UseVisualStyleBackColor = True
        '
        'rdoStep3A
        '
        Me.rdoStep3A.AutoSize = True
        Me.rdoStep3A.Checked = True
        Me.rdoStep3A.Location = New System.Drawing.Point(51, 12)
        Me.rdoStep3A.Name = "rdoStep3A"
        Me.rdoStep3A.Size = New System.Drawing.Size(289, 16)
        Me.rdoStep3A.TabIndex = 11
        Me.rdoStep3A.TabStop = True
        Me.rdoStep3A.Text = "이 공용 인터페이스를 사용하여 인터넷에 연결(&U)"
        Me.rdoStep3A.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(49, 30)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(489, 25)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "기존 인터페이스를 선택하거나 클라이언트 컴퓨터에서 인터넷에 연결하는 데 사용할 필요 시 전화 접속 인터페이스를 새로 만들" & _
            " " & "수 있습니다."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label16.Location = New System.Drawing.Point(23, 12)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(108, 12)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "NAT 인터넷 연결"
        '
        'panStep4
        '
        Me.panStep4.BackColor = System.Drawing.Color.White
        Me.panStep4.Controls.Add(Me.txtStep4)
        Me.panStep4.Controls.Add(Me.Label14)
        Me.panStep4.Controls.Add(Me.Label11)
        Me.panStep4.Controls.Add(Me.Label9)
        Me.panStep4.Controls.Add(Me.Label10)
        Me.panStep4.Controls.Add(Me.PictureBox2)
        Me.panStep4.Location = New System.Drawing.Point(276, 474)
        Me.panStep4.Name = "panStep4"
        Me.panStep4.Size = New System.Drawing.Size(190, 18)
        Me.panStep4.TabIndex = 15
        '
        'txtStep4
        '
        Me.txtStep4.Location = New System.Drawing.Point(208, 107)
        Me.txtStep4.Multiline = True
        Me.txtStep4.Name = "txtStep4"
        Me.txtStep4.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtStep4.Size = New System.Drawing.Size(355, 102)
        Me.txtStep4.TabIndex = 5
        Me.txtStep4.Text = "다음 인터넷 인터페이스에 대해 NAT을(를) 구성했습니다.:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "로컬 영역 연결" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NAT는 외부 DNS 및 DHCP 서버를 사용합니다." & _
            " " & "서비스가 올바르게 구성되어 있는지 확인하십시오."
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(206, 226)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(359, 70)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "서버가 인터넷 요청에 응답할 수 있도록 하려면 포트 매핑을 구성하고 방화벽을 업데이트하십시오. 포트 매핑 및 방화벽 예외에 대한 자세" & _
            "한 내용은 라우팅 및 원격 액세스 도움말을 참조하십시오." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "마법사를 끝내려면 [마침]을 클릭하십시오."
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(204, 86)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(79, 17)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "요약:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(206, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(359, 17)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "라우팅 및 원격 액세스 서버 설치 마법사를 완료했습니다."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.Location = New System.Drawing.Point(205, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(337, 15)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "라우팅 및 원격 액세스 서버 설치 마법사 완료"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(158, 317)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'frmNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(601, 363)
        Me.Controls.Add(Me.panStep4)
        Me.Controls.Add(Me.panStep3)
        Me.Controls.Add(Me.panStep2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.panStep1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "라우팅 및 원격 액세스 서버 설치 마법사"
        Me.panStep1.ResumeLayout(False)
        Me.panStep1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep2.ResumeLayout(False)
        Me.panStep2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.panStep3.ResumeLayout(False)
        Me.panStep3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.panStep4.ResumeLayout(False)
        Me.panStep4.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panStep1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents panStep2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents rdoStep2B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep2A As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdoStep2E As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents rdoStep2D As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents rdoStep2C As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents panStep3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoStep3B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep3A As System.Windows.Forms.RadioButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lvStep3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents panStep4 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtStep4 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
End Class
