<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaPropV4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAreaPropV4))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.txtHelp = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdoLimitB = New System.Windows.Forms.RadioButton()
        Me.panLimit = New System.Windows.Forms.Panel()
        Me.nupdownC = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.nupdownA = New System.Windows.Forms.NumericUpDown()
        Me.nupdownB = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.rdoLimitA = New System.Windows.Forms.RadioButton()
        Me.lblSubNetLen = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ipSubnet = New iptb.IPTextBox()
        Me.ipEnd = New iptb.IPTextBox()
        Me.ipStart = New iptb.IPTextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.tabP2 = New System.Windows.Forms.TabPage()
        Me.panP2 = New System.Windows.Forms.Panel()
        Me.btnP2prop = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.chkP2C = New System.Windows.Forms.CheckBox()
        Me.chkP2B = New System.Windows.Forms.CheckBox()
        Me.rdoP2A2 = New System.Windows.Forms.RadioButton()
        Me.rdoP2A1 = New System.Windows.Forms.RadioButton()
        Me.chkP2A = New System.Windows.Forms.CheckBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tabP3 = New System.Windows.Forms.TabPage()
        Me.groupP3A = New System.Windows.Forms.GroupBox()
        Me.groupP3B = New System.Windows.Forms.GroupBox()
        Me.rdoP3B2 = New System.Windows.Forms.RadioButton()
        Me.groupP3C = New System.Windows.Forms.GroupBox()
        Me.groupP3D = New System.Windows.Forms.GroupBox()
        Me.txtP3D = New System.Windows.Forms.TextBox()
        Me.rdoP3C2 = New System.Windows.Forms.RadioButton()
        Me.rdoP3C1 = New System.Windows.Forms.RadioButton()
        Me.rdoP3B1 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tabP4 = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.nupdownP4C = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.groupP4B = New System.Windows.Forms.GroupBox()
        Me.rdoP4B2 = New System.Windows.Forms.RadioButton()
        Me.panP4B = New System.Windows.Forms.Panel()
        Me.nupdownP4B3 = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.nupdownP4B1 = New System.Windows.Forms.NumericUpDown()
        Me.nupdownP4B2 = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.rdoP4B1 = New System.Windows.Forms.RadioButton()
        Me.rdoP4A3 = New System.Windows.Forms.RadioButton()
        Me.rdoP4A2 = New System.Windows.Forms.RadioButton()
        Me.rdoP4A1 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnApply = New System.Windows.Forms.Button()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.panLimit.SuspendLayout()
        CType(Me.nupdownC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP2.SuspendLayout()
        Me.panP2.SuspendLayout()
        Me.tabP3.SuspendLayout()
        Me.groupP3A.SuspendLayout()
        Me.groupP3B.SuspendLayout()
        Me.groupP3C.SuspendLayout()
        Me.groupP3D.SuspendLayout()
        Me.tabP4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nupdownP4C, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupP4B.SuspendLayout()
        Me.panP4B.SuspendLayout()
        CType(Me.nupdownP4B3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownP4B1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownP4B2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tabMain.Size = New System.Drawing.Size(456, 381)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.txtHelp)
        Me.tabP1.Controls.Add(Me.Label7)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Controls.Add(Me.lblSubNetLen)
        Me.tabP1.Controls.Add(Me.Label6)
        Me.tabP1.Controls.Add(Me.ipSubnet)
        Me.tabP1.Controls.Add(Me.ipEnd)
        Me.tabP1.Controls.Add(Me.ipStart)
        Me.tabP1.Controls.Add(Me.Label5)
        Me.tabP1.Controls.Add(Me.Label4)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.txtName)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Controls.Add(Me.PictureBox1)
        Me.tabP1.Controls.Add(Me.ShapeContainer1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(448, 355)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'txtHelp
        '
        Me.txtHelp.Location = New System.Drawing.Point(82, 323)
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.Size = New System.Drawing.Size(294, 21)
        Me.txtHelp.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 326)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "설명(&R):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoLimitB)
        Me.GroupBox1.Controls.Add(Me.panLimit)
        Me.GroupBox1.Controls.Add(Me.rdoLimitA)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 186)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(419, 129)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DHCP 클라이언트 임대 기간"
        '
        'rdoLimitB
        '
        Me.rdoLimitB.AutoSize = True
        Me.rdoLimitB.Location = New System.Drawing.Point(25, 97)
        Me.rdoLimitB.Name = "rdoLimitB"
        Me.rdoLimitB.Size = New System.Drawing.Size(97, 16)
        Me.rdoLimitB.TabIndex = 2
        Me.rdoLimitB.Text = "제한 없음(&U):"
        Me.rdoLimitB.UseVisualStyleBackColor = True
        '
        'panLimit
        '
        Me.panLimit.Controls.Add(Me.nupdownC)
        Me.panLimit.Controls.Add(Me.Label23)
        Me.panLimit.Controls.Add(Me.Label24)
        Me.panLimit.Controls.Add(Me.nupdownA)
        Me.panLimit.Controls.Add(Me.nupdownB)
        Me.panLimit.Controls.Add(Me.Label22)
        Me.panLimit.Location = New System.Drawing.Point(25, 41)
        Me.panLimit.Name = "panLimit"
        Me.panLimit.Size = New System.Drawing.Size(269, 50)
        Me.panLimit.TabIndex = 1
        '
        'nupdownC
        '
        Me.nupdownC.Location = New System.Drawing.Point(161, 22)
        Me.nupdownC.Name = "nupdownC"
        Me.nupdownC.Size = New System.Drawing.Size(46, 21)
        Me.nupdownC.TabIndex = 30
        Me.nupdownC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(17, 2)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 17)
        Me.Label23.TabIndex = 25
        Me.Label23.Text = "일(&D):"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(159, 2)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(48, 17)
        Me.Label24.TabIndex = 29
        Me.Label24.Text = "분(&M):"
        '
        'nupdownA
        '
        Me.nupdownA.Location = New System.Drawing.Point(19, 22)
        Me.nupdownA.Name = "nupdownA"
        Me.nupdownA.Size = New System.Drawing.Size(46, 21)
        Me.nupdownA.TabIndex = 26
        Me.nupdownA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownA.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'nupdownB
        '
        Me.nupdownB.Location = New System.Drawing.Point(89, 22)
        Me.nupdownB.Name = "nupdownB"
        Me.nupdownB.Size = New System.Drawing.Size(46, 21)
        Me.nupdownB.TabIndex = 28
        Me.nupdownB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(87, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 17)
        Me.Label22.TabIndex = 27
        Me.Label22.Text = "시간(&O):"
        '
        'rdoLimitA
        '
        Me.rdoLimitA.AutoSize = True
        Me.rdoLimitA.Checked = True
        Me.rdoLimitA.Location = New System.Drawing.Point(25, 21)
        Me.rdoLimitA.Name = "rdoLimitA"
        Me.rdoLimitA.Size = New System.Drawing.Size(68, 16)
        Me.rdoLimitA.TabIndex = 0
        Me.rdoLimitA.TabStop = True
        Me.rdoLimitA.Text = "제한(&L):"
        Me.rdoLimitA.UseVisualStyleBackColor = True
        '
        'lblSubNetLen
        '
        Me.lblSubNetLen.Enabled = False
        Me.lblSubNetLen.Location = New System.Drawing.Point(343, 162)
        Me.lblSubNetLen.Name = "lblSubNetLen"
        Me.lblSubNetLen.Size = New System.Drawing.Size(33, 12)
        Me.lblSubNetLen.TabIndex = 14
        Me.lblSubNetLen.Text = "24"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Enabled = False
        Me.Label6.Location = New System.Drawing.Point(287, 162)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "길이:"
        '
        'ipSubnet
        '
        Me.ipSubnet.Enabled = False
        Me.ipSubnet.Location = New System.Drawing.Point(125, 156)
        Me.ipSubnet.Name = "ipSubnet"
        Me.ipSubnet.Size = New System.Drawing.Size(128, 18)
        Me.ipSubnet.TabIndex = 12
        Me.ipSubnet.ToolTipText = ""
        '
        'ipEnd
        '
        Me.ipEnd.Location = New System.Drawing.Point(125, 129)
        Me.ipEnd.Name = "ipEnd"
        Me.ipEnd.Size = New System.Drawing.Size(128, 18)
        Me.ipEnd.TabIndex = 11
        Me.ipEnd.ToolTipText = ""
        '
        'ipStart
        '
        Me.ipStart.Location = New System.Drawing.Point(125, 103)
        Me.ipStart.Name = "ipStart"
        Me.ipStart.Size = New System.Drawing.Size(128, 18)
        Me.ipStart.TabIndex = 10
        Me.ipStart.ToolTipText = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Enabled = False
        Me.Label5.Location = New System.Drawing.Point(13, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 12)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "서브넷 마스크:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(82, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "끝 IP 주소(&E):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(94, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "시작 IP 주소(&S):"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(125, 76)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(309, 21)
        Me.txtName.TabIndex = 4
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 81)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "범위 이름(&C):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(69, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "범위"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(442, 349)
        Me.ShapeContainer1.TabIndex = 2
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 10
        Me.LineShape1.X2 = 430
        Me.LineShape1.Y1 = 60
        Me.LineShape1.Y2 = 60
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.panP2)
        Me.tabP2.Controls.Add(Me.chkP2A)
        Me.tabP2.Controls.Add(Me.Label8)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(448, 355)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "DNS"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'panP2
        '
        Me.panP2.Controls.Add(Me.btnP2prop)
        Me.panP2.Controls.Add(Me.Label9)
        Me.panP2.Controls.Add(Me.chkP2C)
        Me.panP2.Controls.Add(Me.chkP2B)
        Me.panP2.Controls.Add(Me.rdoP2A2)
        Me.panP2.Controls.Add(Me.rdoP2A1)
        Me.panP2.Location = New System.Drawing.Point(3, 69)
        Me.panP2.Name = "panP2"
        Me.panP2.Size = New System.Drawing.Size(439, 262)
        Me.panP2.TabIndex = 3
        '
        'btnP2prop
        '
        Me.btnP2prop.Enabled = False
        Me.btnP2prop.Location = New System.Drawing.Point(337, 220)
        Me.btnP2prop.Name = "btnP2prop"
        Me.btnP2prop.Size = New System.Drawing.Size(75, 23)
        Me.btnP2prop.TabIndex = 7
        Me.btnP2prop.Text = "구성(&C)"
        Me.btnP2prop.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(29, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(396, 72)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "[구성] 단추를 사용하여 DHCP 이름 보호를 설정/해제할 수 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "이 범위에 DHCP 이름 보호를 사용하지 않도록 설정되어 있습니다."
        '
        'chkP2C
        '
        Me.chkP2C.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkP2C.Location = New System.Drawing.Point(10, 85)
        Me.chkP2C.Name = "chkP2C"
        Me.chkP2C.Size = New System.Drawing.Size(415, 31)
        Me.chkP2C.TabIndex = 5
        Me.chkP2C.Text = "업데이트를 요청하지 않은 DHCP 클라이언트(예: Windows NT 4.0이 실행되는 클라" & _
            "이언트)의 DNS A 및 PTR 레코드를 동적으로 업데이트(&N)"
        Me.chkP2C.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkP2C.UseVisualStyleBackColor = True
        '
        'chkP2B
        '
        Me.chkP2B.AutoSize = True
        Me.chkP2B.Checked = True
        Me.chkP2B.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP2B.Location = New System.Drawing.Point(10, 63)
        Me.chkP2B.Name = "chkP2B"
        Me.chkP2B.Size = New System.Drawing.Size(254, 16)
        Me.chkP2B.TabIndex = 4
        Me.chkP2B.Text = "임대가 삭제되면 A 및 PTR 레코드 삭제(&S)"
        Me.chkP2B.UseVisualStyleBackColor = True
        '
        'rdoP2A2
        '
        Me.rdoP2A2.AutoSize = True
        Me.rdoP2A2.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoP2A2.Location = New System.Drawing.Point(29, 39)
        Me.rdoP2A2.Name = "rdoP2A2"
        Me.rdoP2A2.Size = New System.Drawing.Size(308, 16)
        Me.rdoP2A2.TabIndex = 3
        Me.rdoP2A2.Text = "항상 DNS A 및 PTR 레코드를 동적으로 업데이트(&W)"
        Me.rdoP2A2.UseVisualStyleBackColor = True
        '
        'rdoP2A1
        '
        Me.rdoP2A1.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.rdoP2A1.Checked = True
        Me.rdoP2A1.Location = New System.Drawing.Point(29, 4)
        Me.rdoP2A1.Name = "rdoP2A1"
        Me.rdoP2A1.Size = New System.Drawing.Size(396, 31)
        Me.rdoP2A1.TabIndex = 2
        Me.rdoP2A1.TabStop = True
        Me.rdoP2A1.Text = "DHCP 클라이언트가 요청할 때만 DNS A 및 PTR 레코드를 동적으로 업데이트(&D)"
        Me.rdoP2A1.UseVisualStyleBackColor = True
        '
        'chkP2A
        '
        Me.chkP2A.AutoSize = True
        Me.chkP2A.Checked = True
        Me.chkP2A.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkP2A.Location = New System.Drawing.Point(13, 47)
        Me.chkP2A.Name = "chkP2A"
        Me.chkP2A.Size = New System.Drawing.Size(275, 16)
        Me.chkP2A.TabIndex = 1
        Me.chkP2A.Text = "아래 설정에 따라 DNS 동적 업데이트 사용(&E):"
        Me.chkP2A.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(11, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(417, 32)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "권한 있는 DNS 서버에서 DHCP 클라이언트의 호스트(A) 및 PTR(포인터) 레코드를 자" & _
            "동으로 업데이트하도록 DHCP 서버를 설정할 수 있습니다."
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.groupP3A)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(448, 355)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "네트워크 액세스 보호"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'groupP3A
        '
        Me.groupP3A.Controls.Add(Me.groupP3B)
        Me.groupP3A.Controls.Add(Me.Label10)
        Me.groupP3A.Location = New System.Drawing.Point(18, 18)
        Me.groupP3A.Name = "groupP3A"
        Me.groupP3A.Size = New System.Drawing.Size(416, 318)
        Me.groupP3A.TabIndex = 0
        Me.groupP3A.TabStop = False
        Me.groupP3A.Text = "네트워크 액세스 보호"
        '
        'groupP3B
        '
        Me.groupP3B.Controls.Add(Me.rdoP3B2)
        Me.groupP3B.Controls.Add(Me.groupP3C)
        Me.groupP3B.Controls.Add(Me.rdoP3B1)
        Me.groupP3B.Location = New System.Drawing.Point(13, 54)
        Me.groupP3B.Name = "groupP3B"
        Me.groupP3B.Size = New System.Drawing.Size(391, 249)
        Me.groupP3B.TabIndex = 2
        Me.groupP3B.TabStop = False
        Me.groupP3B.Text = "네트워크 액세스 보호 설정"
        '
        'rdoP3B2
        '
        Me.rdoP3B2.AutoSize = True
        Me.rdoP3B2.Checked = True
        Me.rdoP3B2.Location = New System.Drawing.Point(22, 199)
        Me.rdoP3B2.Name = "rdoP3B2"
        Me.rdoP3B2.Size = New System.Drawing.Size(148, 16)
        Me.rdoP3B2.TabIndex = 2
        Me.rdoP3B2.TabStop = True
        Me.rdoP3B2.Text = "이 범위에 사용 안 함(&I)"
        Me.rdoP3B2.UseVisualStyleBackColor = True
        '
        'groupP3C
        '
        Me.groupP3C.Controls.Add(Me.groupP3D)
        Me.groupP3C.Controls.Add(Me.rdoP3C2)
        Me.groupP3C.Controls.Add(Me.rdoP3C1)
        Me.groupP3C.Enabled = False
        Me.groupP3C.Location = New System.Drawing.Point(40, 45)
        Me.groupP3C.Name = "groupP3C"
        Me.groupP3C.Size = New System.Drawing.Size(300, 139)
        Me.groupP3C.TabIndex = 1
        Me.groupP3C.TabStop = False
        '
        'groupP3D
        '
        Me.groupP3D.Controls.Add(Me.txtP3D)
        Me.groupP3D.Enabled = False
        Me.groupP3D.Location = New System.Drawing.Point(20, 70)
        Me.groupP3D.Name = "groupP3D"
        Me.groupP3D.Size = New System.Drawing.Size(264, 57)
        Me.groupP3D.TabIndex = 3
        Me.groupP3D.TabStop = False
        Me.groupP3D.Text = "프로필 이름"
        '
        'txtP3D
        '
        Me.txtP3D.Location = New System.Drawing.Point(28, 23)
        Me.txtP3D.Name = "txtP3D"
        Me.txtP3D.Size = New System.Drawing.Size(206, 21)
        Me.txtP3D.TabIndex = 0
        '
        'rdoP3C2
        '
        Me.rdoP3C2.AutoSize = True
        Me.rdoP3C2.Location = New System.Drawing.Point(20, 42)
        Me.rdoP3C2.Name = "rdoP3C2"
        Me.rdoP3C2.Size = New System.Drawing.Size(174, 16)
        Me.rdoP3C2.TabIndex = 2
        Me.rdoP3C2.Text = "사용자 지정 프로필 사용(&C)"
        Me.rdoP3C2.UseVisualStyleBackColor = True
        '
        'rdoP3C1
        '
        Me.rdoP3C1.AutoSize = True
        Me.rdoP3C1.Checked = True
        Me.rdoP3C1.Location = New System.Drawing.Point(20, 20)
        Me.rdoP3C1.Name = "rdoP3C1"
        Me.rdoP3C1.Size = New System.Drawing.Size(253, 16)
        Me.rdoP3C1.TabIndex = 1
        Me.rdoP3C1.TabStop = True
        Me.rdoP3C1.Text = "기본 네트워크 액세스 보호 프로필 사용(&D)"
        Me.rdoP3C1.UseVisualStyleBackColor = True
        '
        'rdoP3B1
        '
        Me.rdoP3B1.AutoSize = True
        Me.rdoP3B1.Location = New System.Drawing.Point(22, 22)
        Me.rdoP3B1.Name = "rdoP3B1"
        Me.rdoP3B1.Size = New System.Drawing.Size(122, 16)
        Me.rdoP3B1.TabIndex = 0
        Me.rdoP3B1.Text = "이 범위에 사용(&N)"
        Me.rdoP3B1.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(11, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(393, 32)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "이 범위의 네트워크 액세스 보호 설정을 여기서 설정할 수 있습니다."
        '
        'tabP4
        '
        Me.tabP4.Controls.Add(Me.GroupBox3)
        Me.tabP4.Controls.Add(Me.groupP4B)
        Me.tabP4.Controls.Add(Me.rdoP4A3)
        Me.tabP4.Controls.Add(Me.rdoP4A2)
        Me.tabP4.Controls.Add(Me.rdoP4A1)
        Me.tabP4.Controls.Add(Me.Label11)
        Me.tabP4.Location = New System.Drawing.Point(4, 22)
        Me.tabP4.Name = "tabP4"
        Me.tabP4.Size = New System.Drawing.Size(448, 355)
        Me.tabP4.TabIndex = 3
        Me.tabP4.Text = "고급"
        Me.tabP4.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.nupdownP4C)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Location = New System.Drawing.Point(20, 232)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(410, 102)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "지연 구성"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(92, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 17)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "ms"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(16, 36)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(99, 17)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "서브넷 지연(&S):"
        '
        'nupdownP4C
        '
        Me.nupdownP4C.Location = New System.Drawing.Point(18, 56)
        Me.nupdownP4C.Name = "nupdownP4C"
        Me.nupdownP4C.Size = New System.Drawing.Size(68, 21)
        Me.nupdownP4C.TabIndex = 28
        Me.nupdownP4C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(6, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(393, 16)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "DHCP 서버에서 주소를 분배할 떄 적용할 지연 시간(밀리초)을 지정하십시오."
        '
        'groupP4B
        '
        Me.groupP4B.Controls.Add(Me.rdoP4B2)
        Me.groupP4B.Controls.Add(Me.panP4B)
        Me.groupP4B.Controls.Add(Me.rdoP4B1)
        Me.groupP4B.Location = New System.Drawing.Point(20, 101)
        Me.groupP4B.Name = "groupP4B"
        Me.groupP4B.Size = New System.Drawing.Size(410, 125)
        Me.groupP4B.TabIndex = 6
        Me.groupP4B.TabStop = False
        Me.groupP4B.Text = "BOOTP 클라이언트에 대한 임대 기간"
        '
        'rdoP4B2
        '
        Me.rdoP4B2.AutoSize = True
        Me.rdoP4B2.Location = New System.Drawing.Point(18, 96)
        Me.rdoP4B2.Name = "rdoP4B2"
        Me.rdoP4B2.Size = New System.Drawing.Size(97, 16)
        Me.rdoP4B2.TabIndex = 5
        Me.rdoP4B2.Text = "제한 없음(&U):"
        Me.rdoP4B2.UseVisualStyleBackColor = True
        '
        'panP4B
        '
        Me.panP4B.Controls.Add(Me.nupdownP4B3)
        Me.panP4B.Controls.Add(Me.Label12)
        Me.panP4B.Controls.Add(Me.Label13)
        Me.panP4B.Controls.Add(Me.nupdownP4B1)
        Me.panP4B.Controls.Add(Me.nupdownP4B2)
        Me.panP4B.Controls.Add(Me.Label14)
        Me.panP4B.Location = New System.Drawing.Point(18, 40)
        Me.panP4B.Name = "panP4B"
        Me.panP4B.Size = New System.Drawing.Size(269, 50)
        Me.panP4B.TabIndex = 4
        '
        'nupdownP4B3
        '
        Me.nupdownP4B3.Location = New System.Drawing.Point(161, 22)
        Me.nupdownP4B3.Name = "nupdownP4B3"
        Me.nupdownP4B3.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP4B3.TabIndex = 30
        Me.nupdownP4B3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(17, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 17)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "일(&D):"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(159, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 17)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "분(&M):"
        '
        'nupdownP4B1
        '
        Me.nupdownP4B1.Location = New System.Drawing.Point(19, 22)
        Me.nupdownP4B1.Name = "nupdownP4B1"
        Me.nupdownP4B1.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP4B1.TabIndex = 26
        Me.nupdownP4B1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownP4B1.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nupdownP4B2
        '
        Me.nupdownP4B2.Location = New System.Drawing.Point(89, 22)
        Me.nupdownP4B2.Name = "nupdownP4B2"
        Me.nupdownP4B2.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP4B2.TabIndex = 28
        Me.nupdownP4B2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(87, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 17)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "시간(&O):"
        '
        'rdoP4B1
        '
        Me.rdoP4B1.AutoSize = True
        Me.rdoP4B1.Checked = True
        Me.rdoP4B1.Location = New System.Drawing.Point(18, 20)
        Me.rdoP4B1.Name = "rdoP4B1"
        Me.rdoP4B1.Size = New System.Drawing.Size(68, 16)
        Me.rdoP4B1.TabIndex = 3
        Me.rdoP4B1.TabStop = True
        Me.rdoP4B1.Text = "제한(&L):"
        Me.rdoP4B1.UseVisualStyleBackColor = True
        '
        'rdoP4A3
        '
        Me.rdoP4A3.AutoSize = True
        Me.rdoP4A3.Location = New System.Drawing.Point(38, 78)
        Me.rdoP4A3.Name = "rdoP4A3"
        Me.rdoP4A3.Size = New System.Drawing.Size(65, 16)
        Me.rdoP4A3.TabIndex = 5
        Me.rdoP4A3.TabStop = True
        Me.rdoP4A3.Text = "모두(&B)"
        Me.rdoP4A3.UseVisualStyleBackColor = True
        '
        'rdoP4A2
        '
        Me.rdoP4A2.AutoSize = True
        Me.rdoP4A2.Location = New System.Drawing.Point(38, 56)
        Me.rdoP4A2.Name = "rdoP4A2"
        Me.rdoP4A2.Size = New System.Drawing.Size(83, 16)
        Me.rdoP4A2.TabIndex = 4
        Me.rdoP4A2.TabStop = True
        Me.rdoP4A2.Text = "BOOTP(&T)"
        Me.rdoP4A2.UseVisualStyleBackColor = True
        '
        'rdoP4A1
        '
        Me.rdoP4A1.AutoSize = True
        Me.rdoP4A1.Checked = True
        Me.rdoP4A1.Location = New System.Drawing.Point(38, 34)
        Me.rdoP4A1.Name = "rdoP4A1"
        Me.rdoP4A1.Size = New System.Drawing.Size(74, 16)
        Me.rdoP4A1.TabIndex = 3
        Me.rdoP4A1.TabStop = True
        Me.rdoP4A1.Text = "DHCP(&H)"
        Me.rdoP4A1.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(18, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(393, 16)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "IP 주소를 다음의 클라이언트에 동적으로 할당:"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(232, 400)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(313, 400)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(394, 400)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 3
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'frmAreaPropV4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(482, 434)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAreaPropV4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "범위[]속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.panLimit.ResumeLayout(False)
        CType(Me.nupdownC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.panP2.ResumeLayout(False)
        Me.panP2.PerformLayout()
        Me.tabP3.ResumeLayout(False)
        Me.groupP3A.ResumeLayout(False)
        Me.groupP3B.ResumeLayout(False)
        Me.groupP3B.PerformLayout()
        Me.groupP3C.ResumeLayout(False)
        Me.groupP3C.PerformLayout()
        Me.groupP3D.ResumeLayout(False)
        Me.groupP3D.PerformLayout()
        Me.tabP4.ResumeLayout(False)
        Me.tabP4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.nupdownP4C, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupP4B.ResumeLayout(False)
        Me.groupP4B.PerformLayout()
        Me.panP4B.ResumeLayout(False)
        CType(Me.nupdownP4B3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownP4B1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownP4B2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents tabP4 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lblSubNetLen As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ipSubnet As iptb.IPTextBox
    Friend WithEvents ipEnd As iptb.IPTextBox
    Friend WithEvents ipStart As iptb.IPTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoLimitA As System.Windows.Forms.RadioButton
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdoLimitB As System.Windows.Forms.RadioButton
    Friend WithEvents panLimit As System.Windows.Forms.Panel
    Friend WithEvents nupdownC As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents nupdownA As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupdownB As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents rdoP2A1 As System.Windows.Forms.RadioButton
    Friend WithEvents chkP2A As System.Windows.Forms.CheckBox
    Friend WithEvents panP2 As System.Windows.Forms.Panel
    Friend WithEvents chkP2C As System.Windows.Forms.CheckBox
    Friend WithEvents chkP2B As System.Windows.Forms.CheckBox
    Friend WithEvents rdoP2A2 As System.Windows.Forms.RadioButton
    Friend WithEvents btnP2prop As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents groupP3A As System.Windows.Forms.GroupBox
    Friend WithEvents groupP3B As System.Windows.Forms.GroupBox
    Friend WithEvents rdoP3B1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents rdoP3B2 As System.Windows.Forms.RadioButton
    Friend WithEvents groupP3C As System.Windows.Forms.GroupBox
    Friend WithEvents groupP3D As System.Windows.Forms.GroupBox
    Friend WithEvents txtP3D As System.Windows.Forms.TextBox
    Friend WithEvents rdoP3C2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP3C1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents nupdownP4C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents groupP4B As System.Windows.Forms.GroupBox
    Friend WithEvents rdoP4B2 As System.Windows.Forms.RadioButton
    Friend WithEvents panP4B As System.Windows.Forms.Panel
    Friend WithEvents nupdownP4B3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nupdownP4B1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupdownP4B2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents rdoP4B1 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP4A3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP4A2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP4A1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
