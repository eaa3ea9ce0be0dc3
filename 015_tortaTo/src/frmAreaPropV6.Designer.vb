<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAreaPropV6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAreaPropV6))
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.txtHelp = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.nupdownIPLen = New System.Windows.Forms.NumericUpDown
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.panP2 = New System.Windows.Forms.Panel
        Me.btnP2prop = New System.Windows.Forms.Button
        Me.chkP2B = New System.Windows.Forms.CheckBox
        Me.rdoP2A2 = New System.Windows.Forms.RadioButton
        Me.rdoP2A1 = New System.Windows.Forms.RadioButton
        Me.chkP2A = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.tabP3 = New System.Windows.Forms.TabPage
        Me.groupP4B = New System.Windows.Forms.GroupBox
        Me.nupdownP3C = New System.Windows.Forms.NumericUpDown
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.nupdownP3A = New System.Windows.Forms.NumericUpDown
        Me.nupdownP3B = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblIP = New System.Windows.Forms.Label
        Me.lblIPA = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblIPB = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.nupdownP3F = New System.Windows.Forms.NumericUpDown
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.nupdownP3E = New System.Windows.Forms.NumericUpDown
        Me.nupdownP3D = New System.Windows.Forms.NumericUpDown
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nupdownIPLen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP2.SuspendLayout()
        Me.panP2.SuspendLayout()
        Me.tabP3.SuspendLayout()
        Me.groupP4B.SuspendLayout()
        CType(Me.nupdownP3C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownP3A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownP3B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.nupdownP3F, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownP3E, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nupdownP3D, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(394, 399)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 7
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(313, 399)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(232, 399)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 5
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Location = New System.Drawing.Point(13, 12)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(456, 381)
        Me.tabMain.TabIndex = 4
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.lblIP)
        Me.tabP1.Controls.Add(Me.nupdownIPLen)
        Me.tabP1.Controls.Add(Me.txtHelp)
        Me.tabP1.Controls.Add(Me.Label7)
        Me.tabP1.Controls.Add(Me.GroupBox1)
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
        Me.txtHelp.Location = New System.Drawing.Point(82, 307)
        Me.txtHelp.Name = "txtHelp"
        Me.txtHelp.Size = New System.Drawing.Size(315, 21)
        Me.txtHelp.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 310)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 12)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "설명(&R):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblIPB)
        Me.GroupBox1.Controls.Add(Me.lblIPA)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 168)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(382, 109)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "사용 가능한 범위"
        '
        'nupdownIPLen
        '
        Me.nupdownIPLen.Location = New System.Drawing.Point(125, 133)
        Me.nupdownIPLen.Name = "nupdownIPLen"
        Me.nupdownIPLen.Size = New System.Drawing.Size(46, 21)
        Me.nupdownIPLen.TabIndex = 26
        Me.nupdownIPLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 12)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "기본 설정(&F):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(63, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "접두사(&P):"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(125, 76)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(272, 21)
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
        Me.panP2.Controls.Add(Me.GroupBox2)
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
        Me.btnP2prop.Location = New System.Drawing.Point(330, 117)
        Me.btnP2prop.Name = "btnP2prop"
        Me.btnP2prop.Size = New System.Drawing.Size(75, 23)
        Me.btnP2prop.TabIndex = 7
        Me.btnP2prop.Text = "구성(&C)"
        Me.btnP2prop.UseVisualStyleBackColor = True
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
        Me.Label8.Text = "DHCP 클라이언트의 호스트(A) 및 PTR(포인터) 레코드를 사용하여 권한있는 DNS 서버를 자" & _
            "동으로 업데이트하도록 DHCP 서버를 설정할 수 있습니다."
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.groupP4B)
        Me.tabP3.Controls.Add(Me.Label11)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(448, 355)
        Me.tabP3.TabIndex = 3
        Me.tabP3.Text = "임대"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'groupP4B
        '
        Me.groupP4B.Controls.Add(Me.GroupBox4)
        Me.groupP4B.Controls.Add(Me.GroupBox3)
        Me.groupP4B.Location = New System.Drawing.Point(20, 101)
        Me.groupP4B.Name = "groupP4B"
        Me.groupP4B.Size = New System.Drawing.Size(226, 190)
        Me.groupP4B.TabIndex = 6
        Me.groupP4B.TabStop = False
        Me.groupP4B.Text = "비임시 주소(IANA)"
        '
        'nupdownP3C
        '
        Me.nupdownP3C.Location = New System.Drawing.Point(150, 37)
        Me.nupdownP3C.Name = "nupdownP3C"
        Me.nupdownP3C.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP3C.TabIndex = 30
        Me.nupdownP3C.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(6, 17)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 17)
        Me.Label12.TabIndex = 25
        Me.Label12.Text = "일(&D):"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(148, 17)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 17)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "분(&M):"
        '
        'nupdownP3A
        '
        Me.nupdownP3A.Location = New System.Drawing.Point(8, 37)
        Me.nupdownP3A.Name = "nupdownP3A"
        Me.nupdownP3A.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP3A.TabIndex = 26
        Me.nupdownP3A.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownP3A.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'nupdownP3B
        '
        Me.nupdownP3B.Location = New System.Drawing.Point(78, 37)
        Me.nupdownP3B.Name = "nupdownP3B"
        Me.nupdownP3B.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP3B.TabIndex = 28
        Me.nupdownP3B.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(76, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(48, 17)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "시간(&O):"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(18, 37)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(412, 28)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "임대 기간으로는 이 범위에서 클라이언트가 IPv6 주소를 사용할 수 있는 기간을 지정합니" & _
            "다."
        '
        'lblIP
        '
        Me.lblIP.Location = New System.Drawing.Point(123, 108)
        Me.lblIP.Name = "lblIP"
        Me.lblIP.Size = New System.Drawing.Size(311, 12)
        Me.lblIP.TabIndex = 27
        Me.lblIP.Text = "ip"
        '
        'lblIPA
        '
        Me.lblIPA.Location = New System.Drawing.Point(108, 32)
        Me.lblIPA.Name = "lblIPA"
        Me.lblIPA.Size = New System.Drawing.Size(234, 12)
        Me.lblIPA.TabIndex = 30
        Me.lblIPA.Text = "ip"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 69)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(39, 12)
        Me.Label6.TabIndex = 29
        Me.Label6.Text = "끝(&E):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(20, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(46, 12)
        Me.Label10.TabIndex = 28
        Me.Label10.Text = "시작&S):"
        '
        'lblIPB
        '
        Me.lblIPB.Location = New System.Drawing.Point(108, 69)
        Me.lblIPB.Name = "lblIPB"
        Me.lblIPB.Size = New System.Drawing.Size(234, 12)
        Me.lblIPB.TabIndex = 31
        Me.lblIPB.Text = "ip"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.btnP2prop)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 108)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(415, 151)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "이름 보호"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(389, 72)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "[구성] 단추를 사용하여 DHCP 이름 보호를 설정/해제할 수 있습니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "이 범위에 DHCP 이름 보호를 사" & _
            "용하지 않도록 설정되어 있습니다."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.nupdownP3C)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.nupdownP3B)
        Me.GroupBox3.Controls.Add(Me.nupdownP3A)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 26)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(212, 69)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "기본 설정 수명"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.nupdownP3F)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.nupdownP3E)
        Me.GroupBox4.Controls.Add(Me.nupdownP3D)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 103)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(212, 69)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "유효 수명"
        '
        'nupdownP3F
        '
        Me.nupdownP3F.Location = New System.Drawing.Point(150, 37)
        Me.nupdownP3F.Name = "nupdownP3F"
        Me.nupdownP3F.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP3F.TabIndex = 30
        Me.nupdownP3F.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(6, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 17)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "일(&D):"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(76, 17)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 17)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "시간(&O):"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(148, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 17)
        Me.Label16.TabIndex = 29
        Me.Label16.Text = "분(&M):"
        '
        'nupdownP3E
        '
        Me.nupdownP3E.Location = New System.Drawing.Point(78, 37)
        Me.nupdownP3E.Name = "nupdownP3E"
        Me.nupdownP3E.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP3E.TabIndex = 28
        Me.nupdownP3E.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nupdownP3D
        '
        Me.nupdownP3D.Location = New System.Drawing.Point(8, 37)
        Me.nupdownP3D.Name = "nupdownP3D"
        Me.nupdownP3D.Size = New System.Drawing.Size(46, 21)
        Me.nupdownP3D.TabIndex = 26
        Me.nupdownP3D.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownP3D.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'frmAreaPropV6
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
        Me.Name = "frmAreaPropV6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nupdownIPLen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.panP2.ResumeLayout(False)
        Me.panP2.PerformLayout()
        Me.tabP3.ResumeLayout(False)
        Me.groupP4B.ResumeLayout(False)
        CType(Me.nupdownP3C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownP3A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownP3B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.nupdownP3F, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownP3E, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nupdownP3D, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents txtHelp As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nupdownIPLen As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents panP2 As System.Windows.Forms.Panel
    Friend WithEvents btnP2prop As System.Windows.Forms.Button
    Friend WithEvents chkP2B As System.Windows.Forms.CheckBox
    Friend WithEvents rdoP2A2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP2A1 As System.Windows.Forms.RadioButton
    Friend WithEvents chkP2A As System.Windows.Forms.CheckBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents groupP4B As System.Windows.Forms.GroupBox
    Friend WithEvents nupdownP3C As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents nupdownP3A As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupdownP3B As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblIP As System.Windows.Forms.Label
    Friend WithEvents lblIPB As System.Windows.Forms.Label
    Friend WithEvents lblIPA As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents nupdownP3F As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents nupdownP3E As System.Windows.Forms.NumericUpDown
    Friend WithEvents nupdownP3D As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
End Class
