<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPropB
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
        Me.btnApply = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.btnP1Aging = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.comP1Update = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtP1FileName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.btnP1Change2 = New System.Windows.Forms.Button()
        Me.btnP1Change = New System.Windows.Forms.Button()
        Me.btnP1Stop = New System.Windows.Forms.Button()
        Me.lblActive = New System.Windows.Forms.Label()
        Me.lblKind = New System.Windows.Forms.Label()
        Me.lblState = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.tabP2 = New System.Windows.Forms.TabPage()
        Me.mtxtP24 = New System.Windows.Forms.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.mtxtP23 = New System.Windows.Forms.MaskedTextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.mtxtP22 = New System.Windows.Forms.MaskedTextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.mtxtP21 = New System.Windows.Forms.MaskedTextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.comP24 = New System.Windows.Forms.ComboBox()
        Me.comP23 = New System.Windows.Forms.ComboBox()
        Me.comP22 = New System.Windows.Forms.ComboBox()
        Me.comP21 = New System.Windows.Forms.ComboBox()
        Me.txtP24 = New System.Windows.Forms.TextBox()
        Me.txtP23 = New System.Windows.Forms.TextBox()
        Me.txtP22 = New System.Windows.Forms.TextBox()
        Me.txtP21 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnP2Find = New System.Windows.Forms.Button()
        Me.btnP2Num = New System.Windows.Forms.Button()
        Me.txtP2Num = New System.Windows.Forms.TextBox()
        Me.btnP2Find2 = New System.Windows.Forms.Button()
        Me.txtP2Master = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtP2Server = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tabP3 = New System.Windows.Forms.TabPage()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnP3Del = New System.Windows.Forms.Button()
        Me.btnP3Edit = New System.Windows.Forms.Button()
        Me.btnP3Add = New System.Windows.Forms.Button()
        Me.lvP3List = New System.Windows.Forms.ListView()
        Me.colName = New System.Windows.Forms.ColumnHeader()
        Me.colIP = New System.Windows.Forms.ColumnHeader()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tabP4 = New System.Windows.Forms.TabPage()
        Me.btnP4Heigh = New System.Windows.Forms.Button()
        Me.panP4B = New System.Windows.Forms.Panel()
        Me.txtP4 = New System.Windows.Forms.TextBox()
        Me.chkP4B = New System.Windows.Forms.CheckBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.chkP4A = New System.Windows.Forms.CheckBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tabP5 = New System.Windows.Forms.TabPage()
        Me.panP5 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.btnP5Notice = New System.Windows.Forms.Button()
        Me.btnP5Edit = New System.Windows.Forms.Button()
        Me.lvP5List = New System.Windows.Forms.ListView()
        Me.colP5ip = New System.Windows.Forms.ColumnHeader()
        Me.colP5Server = New System.Windows.Forms.ColumnHeader()
        Me.rdoP5C = New System.Windows.Forms.RadioButton()
        Me.rdoP5B = New System.Windows.Forms.RadioButton()
        Me.rdoP5A = New System.Windows.Forms.RadioButton()
        Me.chkP5A = New System.Windows.Forms.CheckBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.tabP2.SuspendLayout()
        Me.tabP3.SuspendLayout()
        Me.tabP4.SuspendLayout()
        Me.panP4B.SuspendLayout()
        Me.tabP5.SuspendLayout()
        Me.panP5.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(297, 398)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(86, 23)
        Me.btnApply.TabIndex = 29
        Me.btnApply.Text = "적용"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Enabled = False
        Me.btnHelp.Location = New System.Drawing.Point(389, 398)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(86, 23)
        Me.btnHelp.TabIndex = 28
        Me.btnHelp.Text = "도움말"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(205, 398)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 23)
        Me.btnCancel.TabIndex = 27
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(113, 398)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(86, 23)
        Me.btnOk.TabIndex = 26
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Controls.Add(Me.tabP4)
        Me.tabMain.Controls.Add(Me.tabP5)
        Me.tabMain.Location = New System.Drawing.Point(12, 11)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(463, 378)
        Me.tabMain.TabIndex = 25
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.btnP1Aging)
        Me.tabP1.Controls.Add(Me.Label7)
        Me.tabP1.Controls.Add(Me.Label6)
        Me.tabP1.Controls.Add(Me.comP1Update)
        Me.tabP1.Controls.Add(Me.Label5)
        Me.tabP1.Controls.Add(Me.txtP1FileName)
        Me.tabP1.Controls.Add(Me.Label4)
        Me.tabP1.Controls.Add(Me.btnP1Change2)
        Me.tabP1.Controls.Add(Me.btnP1Change)
        Me.tabP1.Controls.Add(Me.btnP1Stop)
        Me.tabP1.Controls.Add(Me.lblActive)
        Me.tabP1.Controls.Add(Me.lblKind)
        Me.tabP1.Controls.Add(Me.lblState)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Controls.Add(Me.ShapeContainer1)
        Me.tabP1.Location = New System.Drawing.Point(4, 21)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(455, 353)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'btnP1Aging
        '
        Me.btnP1Aging.Enabled = False
        Me.btnP1Aging.Location = New System.Drawing.Point(345, 217)
        Me.btnP1Aging.Name = "btnP1Aging"
        Me.btnP1Aging.Size = New System.Drawing.Size(93, 23)
        Me.btnP1Aging.TabIndex = 16
        Me.btnP1Aging.Text = "에이징(&G)..."
        Me.btnP1Aging.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(17, 222)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(276, 14)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "에이징/청소 속성을 설정하려면 [에이징]을 클릭하십시오."
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(55, 180)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(385, 42)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "보안되지 않은 동적 업데이트를 허용하면 신뢰할 수 없는 원본으로부터 업데이트를 받아들일 수 있으므로 심각한 보안상 위험이 생깁니다."
        '
        'comP1Update
        '
        Me.comP1Update.Enabled = False
        Me.comP1Update.FormattingEnabled = True
        Me.comP1Update.Items.AddRange(New Object() {"없음", "보안되지 않음 및 보안됨"})
        Me.comP1Update.Location = New System.Drawing.Point(221, 157)
        Me.comP1Update.Name = "comP1Update"
        Me.comP1Update.Size = New System.Drawing.Size(219, 20)
        Me.comP1Update.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 157)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 14)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "동적 업데이트(&N):"
        '
        'txtP1FileName
        '
        Me.txtP1FileName.Enabled = False
        Me.txtP1FileName.Location = New System.Drawing.Point(20, 130)
        Me.txtP1FileName.Name = "txtP1FileName"
        Me.txtP1FileName.Size = New System.Drawing.Size(420, 21)
        Me.txtP1FileName.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(18, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(123, 14)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "영역 파일 이름(&Z):"
        '
        'btnP1Change2
        '
        Me.btnP1Change2.Enabled = False
        Me.btnP1Change2.Location = New System.Drawing.Point(345, 67)
        Me.btnP1Change2.Name = "btnP1Change2"
        Me.btnP1Change2.Size = New System.Drawing.Size(95, 23)
        Me.btnP1Change2.TabIndex = 8
        Me.btnP1Change2.Text = "변경(&H)..."
        Me.btnP1Change2.UseVisualStyleBackColor = True
        '
        'btnP1Change
        '
        Me.btnP1Change.Enabled = False
        Me.btnP1Change.Location = New System.Drawing.Point(345, 39)
        Me.btnP1Change.Name = "btnP1Change"
        Me.btnP1Change.Size = New System.Drawing.Size(95, 23)
        Me.btnP1Change.TabIndex = 7
        Me.btnP1Change.Text = "변경(&C)..."
        Me.btnP1Change.UseVisualStyleBackColor = True
        '
        'btnP1Stop
        '
        Me.btnP1Stop.Location = New System.Drawing.Point(345, 11)
        Me.btnP1Stop.Name = "btnP1Stop"
        Me.btnP1Stop.Size = New System.Drawing.Size(95, 23)
        Me.btnP1Stop.TabIndex = 6
        Me.btnP1Stop.Text = "일시 중지(&U)"
        Me.btnP1Stop.UseVisualStyleBackColor = True
        '
        'lblActive
        '
        Me.lblActive.Enabled = False
        Me.lblActive.Location = New System.Drawing.Point(100, 72)
        Me.lblActive.Name = "lblActive"
        Me.lblActive.Size = New System.Drawing.Size(193, 14)
        Me.lblActive.TabIndex = 5
        Me.lblActive.Text = "Active Directory 통합 영역이 아님"
        '
        'lblKind
        '
        Me.lblKind.Location = New System.Drawing.Point(100, 44)
        Me.lblKind.Name = "lblKind"
        Me.lblKind.Size = New System.Drawing.Size(193, 14)
        Me.lblKind.TabIndex = 4
        Me.lblKind.Text = "주"
        '
        'lblState
        '
        Me.lblState.Location = New System.Drawing.Point(100, 16)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(193, 14)
        Me.lblState.TabIndex = 3
        Me.lblState.Text = "실행 중"
        '
        'Label3
        '
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(18, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 14)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "복제:"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(18, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "종류:"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(18, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "상태:"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(3, 3)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(449, 347)
        Me.ShapeContainer1.TabIndex = 9
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 16
        Me.LineShape1.X2 = 434
        Me.LineShape1.Y1 = 100
        Me.LineShape1.Y2 = 100
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.mtxtP24)
        Me.tabP2.Controls.Add(Me.Label26)
        Me.tabP2.Controls.Add(Me.mtxtP23)
        Me.tabP2.Controls.Add(Me.Label25)
        Me.tabP2.Controls.Add(Me.mtxtP22)
        Me.tabP2.Controls.Add(Me.Label24)
        Me.tabP2.Controls.Add(Me.mtxtP21)
        Me.tabP2.Controls.Add(Me.Label16)
        Me.tabP2.Controls.Add(Me.comP24)
        Me.tabP2.Controls.Add(Me.comP23)
        Me.tabP2.Controls.Add(Me.comP22)
        Me.tabP2.Controls.Add(Me.comP21)
        Me.tabP2.Controls.Add(Me.txtP24)
        Me.tabP2.Controls.Add(Me.txtP23)
        Me.tabP2.Controls.Add(Me.txtP22)
        Me.tabP2.Controls.Add(Me.txtP21)
        Me.tabP2.Controls.Add(Me.Label15)
        Me.tabP2.Controls.Add(Me.Label14)
        Me.tabP2.Controls.Add(Me.Label13)
        Me.tabP2.Controls.Add(Me.Label12)
        Me.tabP2.Controls.Add(Me.Label11)
        Me.tabP2.Controls.Add(Me.btnP2Find)
        Me.tabP2.Controls.Add(Me.btnP2Num)
        Me.tabP2.Controls.Add(Me.txtP2Num)
        Me.tabP2.Controls.Add(Me.btnP2Find2)
        Me.tabP2.Controls.Add(Me.txtP2Master)
        Me.tabP2.Controls.Add(Me.Label8)
        Me.tabP2.Controls.Add(Me.txtP2Server)
        Me.tabP2.Controls.Add(Me.Label9)
        Me.tabP2.Controls.Add(Me.Label10)
        Me.tabP2.Location = New System.Drawing.Point(4, 21)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(455, 353)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "SOA(권한 시작)"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'mtxtP24
        '
        Me.mtxtP24.Location = New System.Drawing.Point(272, 297)
        Me.mtxtP24.Mask = "99"
        Me.mtxtP24.Name = "mtxtP24"
        Me.mtxtP24.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mtxtP24.Size = New System.Drawing.Size(20, 21)
        Me.mtxtP24.TabIndex = 50
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(261, 300)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(12, 12)
        Me.Label26.TabIndex = 49
        Me.Label26.Text = ":"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mtxtP23
        '
        Me.mtxtP23.Location = New System.Drawing.Point(239, 297)
        Me.mtxtP23.Mask = "99"
        Me.mtxtP23.Name = "mtxtP23"
        Me.mtxtP23.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mtxtP23.Size = New System.Drawing.Size(20, 21)
        Me.mtxtP23.TabIndex = 48
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(228, 300)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(10, 12)
        Me.Label25.TabIndex = 47
        Me.Label25.Text = ":"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mtxtP22
        '
        Me.mtxtP22.Location = New System.Drawing.Point(207, 297)
        Me.mtxtP22.Mask = "99"
        Me.mtxtP22.Name = "mtxtP22"
        Me.mtxtP22.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mtxtP22.Size = New System.Drawing.Size(20, 21)
        Me.mtxtP22.TabIndex = 46
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(195, 300)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(12, 12)
        Me.Label24.TabIndex = 45
        Me.Label24.Text = ":"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'mtxtP21
        '
        Me.mtxtP21.Location = New System.Drawing.Point(153, 297)
        Me.mtxtP21.Mask = "99999"
        Me.mtxtP21.Name = "mtxtP21"
        Me.mtxtP21.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.mtxtP21.Size = New System.Drawing.Size(40, 21)
        Me.mtxtP21.TabIndex = 44
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(327, 300)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(122, 12)
        Me.Label16.TabIndex = 43
        Me.Label16.Text = "(DDDDD:HH.MM.SS)"
        '
        'comP24
        '
        Me.comP24.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP24.FormattingEnabled = True
        Me.comP24.Items.AddRange(New Object() {"초", "분", "시간", "일"})
        Me.comP24.Location = New System.Drawing.Point(230, 232)
        Me.comP24.Name = "comP24"
        Me.comP24.Size = New System.Drawing.Size(121, 20)
        Me.comP24.TabIndex = 41
        '
        'comP23
        '
        Me.comP23.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP23.FormattingEnabled = True
        Me.comP23.Items.AddRange(New Object() {"초", "분", "시간", "일"})
        Me.comP23.Location = New System.Drawing.Point(230, 202)
        Me.comP23.Name = "comP23"
        Me.comP23.Size = New System.Drawing.Size(121, 20)
        Me.comP23.TabIndex = 40
        '
        'comP22
        '
        Me.comP22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP22.FormattingEnabled = True
        Me.comP22.Items.AddRange(New Object() {"초", "분", "시간", "일"})
        Me.comP22.Location = New System.Drawing.Point(230, 180)
        Me.comP22.Name = "comP22"
        Me.comP22.Size = New System.Drawing.Size(121, 20)
        Me.comP22.TabIndex = 39
        '
        'comP21
        '
        Me.comP21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP21.FormattingEnabled = True
        Me.comP21.Items.AddRange(New Object() {"초", "분", "시간", "일"})
        Me.comP21.Location = New System.Drawing.Point(230, 158)
        Me.comP21.Name = "comP21"
        Me.comP21.Size = New System.Drawing.Size(121, 20)
        Me.comP21.TabIndex = 38
        '
        'txtP24
        '
        Me.txtP24.Location = New System.Drawing.Point(175, 232)
        Me.txtP24.Name = "txtP24"
        Me.txtP24.Size = New System.Drawing.Size(49, 21)
        Me.txtP24.TabIndex = 37
        Me.txtP24.Text = "1"
        '
        'txtP23
        '
        Me.txtP23.Location = New System.Drawing.Point(175, 202)
        Me.txtP23.Name = "txtP23"
        Me.txtP23.Size = New System.Drawing.Size(49, 21)
        Me.txtP23.TabIndex = 36
        Me.txtP23.Text = "1"
        '
        'txtP22
        '
        Me.txtP22.Location = New System.Drawing.Point(175, 179)
        Me.txtP22.Name = "txtP22"
        Me.txtP22.Size = New System.Drawing.Size(49, 21)
        Me.txtP22.TabIndex = 35
        Me.txtP22.Text = "10"
        '
        'txtP21
        '
        Me.txtP21.Location = New System.Drawing.Point(175, 156)
        Me.txtP21.Name = "txtP21"
        Me.txtP21.Size = New System.Drawing.Size(49, 21)
        Me.txtP21.TabIndex = 34
        Me.txtP21.Text = "15"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(12, 300)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(129, 12)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "이 레코드의 TTL(&T):"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 238)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 12)
        Me.Label14.TabIndex = 32
        Me.Label14.Text = "최소(기본값) TTL(&M):"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(12, 205)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(153, 12)
        Me.Label13.TabIndex = 31
        Me.Label13.Text = "다음 날짜 이후에 만료(&X):"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(12, 182)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(153, 12)
        Me.Label12.TabIndex = 30
        Me.Label12.Text = "다시 시도 간격(&V):"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 12)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "새로 고침 간격(&E):"
        '
        'btnP2Find
        '
        Me.btnP2Find.Enabled = False
        Me.btnP2Find.Location = New System.Drawing.Point(336, 73)
        Me.btnP2Find.Name = "btnP2Find"
        Me.btnP2Find.Size = New System.Drawing.Size(97, 23)
        Me.btnP2Find.TabIndex = 28
        Me.btnP2Find.Text = "찾아보기(&B)..."
        Me.btnP2Find.UseVisualStyleBackColor = True
        '
        'btnP2Num
        '
        Me.btnP2Num.Enabled = False
        Me.btnP2Num.Location = New System.Drawing.Point(336, 27)
        Me.btnP2Num.Name = "btnP2Num"
        Me.btnP2Num.Size = New System.Drawing.Size(97, 23)
        Me.btnP2Num.TabIndex = 27
        Me.btnP2Num.Text = "증가(&N)"
        Me.btnP2Num.UseVisualStyleBackColor = True
        '
        'txtP2Num
        '
        Me.txtP2Num.Location = New System.Drawing.Point(14, 27)
        Me.txtP2Num.Name = "txtP2Num"
        Me.txtP2Num.Size = New System.Drawing.Size(316, 21)
        Me.txtP2Num.TabIndex = 26
        '
        'btnP2Find2
        '
        Me.btnP2Find2.Enabled = False
        Me.btnP2Find2.Location = New System.Drawing.Point(336, 122)
        Me.btnP2Find2.Name = "btnP2Find2"
        Me.btnP2Find2.Size = New System.Drawing.Size(97, 23)
        Me.btnP2Find2.TabIndex = 25
        Me.btnP2Find2.Text = "찾아보기(&O)..."
        Me.btnP2Find2.UseVisualStyleBackColor = True
        '
        'txtP2Master
        '
        Me.txtP2Master.Location = New System.Drawing.Point(14, 122)
        Me.txtP2Master.Name = "txtP2Master"
        Me.txtP2Master.Size = New System.Drawing.Size(316, 21)
        Me.txtP2Master.TabIndex = 24
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 12)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "책임자(&R):"
        '
        'txtP2Server
        '
        Me.txtP2Server.Enabled = False
        Me.txtP2Server.Location = New System.Drawing.Point(14, 73)
        Me.txtP2Server.Name = "txtP2Server"
        Me.txtP2Server.Size = New System.Drawing.Size(316, 21)
        Me.txtP2Server.TabIndex = 22
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 57)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 12)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "주 서버(&P):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 12)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "일련번호(&S):"
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.Label19)
        Me.tabP3.Controls.Add(Me.btnP3Del)
        Me.tabP3.Controls.Add(Me.btnP3Edit)
        Me.tabP3.Controls.Add(Me.btnP3Add)
        Me.tabP3.Controls.Add(Me.lvP3List)
        Me.tabP3.Controls.Add(Me.Label18)
        Me.tabP3.Controls.Add(Me.Label17)
        Me.tabP3.Location = New System.Drawing.Point(4, 21)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(455, 353)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "이름 서버"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(13, 283)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(422, 39)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "별표(*)는 DNS 쿼리로 검색된 IP 주소를 의미하며 이 서버에 저장된 실제 레코드를 나타내지 않을 수 있습니다."
        '
        'btnP3Del
        '
        Me.btnP3Del.Enabled = False
        Me.btnP3Del.Location = New System.Drawing.Point(221, 257)
        Me.btnP3Del.Name = "btnP3Del"
        Me.btnP3Del.Size = New System.Drawing.Size(97, 23)
        Me.btnP3Del.TabIndex = 30
        Me.btnP3Del.Text = "제거(&R)"
        Me.btnP3Del.UseVisualStyleBackColor = True
        '
        'btnP3Edit
        '
        Me.btnP3Edit.Enabled = False
        Me.btnP3Edit.Location = New System.Drawing.Point(118, 257)
        Me.btnP3Edit.Name = "btnP3Edit"
        Me.btnP3Edit.Size = New System.Drawing.Size(97, 23)
        Me.btnP3Edit.TabIndex = 29
        Me.btnP3Edit.Text = "편집(&E)..."
        Me.btnP3Edit.UseVisualStyleBackColor = True
        '
        'btnP3Add
        '
        Me.btnP3Add.Location = New System.Drawing.Point(15, 257)
        Me.btnP3Add.Name = "btnP3Add"
        Me.btnP3Add.Size = New System.Drawing.Size(97, 23)
        Me.btnP3Add.TabIndex = 28
        Me.btnP3Add.Text = "추가(&D)..."
        Me.btnP3Add.UseVisualStyleBackColor = True
        '
        'lvP3List
        '
        Me.lvP3List.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colIP})
        Me.lvP3List.Location = New System.Drawing.Point(15, 70)
        Me.lvP3List.Name = "lvP3List"
        Me.lvP3List.Size = New System.Drawing.Size(420, 178)
        Me.lvP3List.TabIndex = 23
        Me.lvP3List.UseCompatibleStateImageBehavior = False
        Me.lvP3List.View = System.Windows.Forms.View.Details
        '
        'colName
        '
        Me.colName.Text = "서버 FQDN(정규화된 도메인 이름)"
        Me.colName.Width = 250
        '
        'colIP
        '
        Me.colIP.Text = "IP 주소"
        Me.colIP.Width = 150
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(13, 54)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 12)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "이름 서버(&N):"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(13, 11)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(293, 12)
        Me.Label17.TabIndex = 21
        Me.Label17.Text = "이름 서버를 목록에 추가하려면 [추가]를 클릭합니다."
        '
        'tabP4
        '
        Me.tabP4.Controls.Add(Me.btnP4Heigh)
        Me.tabP4.Controls.Add(Me.panP4B)
        Me.tabP4.Controls.Add(Me.chkP4A)
        Me.tabP4.Controls.Add(Me.Label20)
        Me.tabP4.Location = New System.Drawing.Point(4, 21)
        Me.tabP4.Name = "tabP4"
        Me.tabP4.Size = New System.Drawing.Size(455, 353)
        Me.tabP4.TabIndex = 3
        Me.tabP4.Text = "WINS-R"
        Me.tabP4.UseVisualStyleBackColor = True
        '
        'btnP4Heigh
        '
        Me.btnP4Heigh.Enabled = False
        Me.btnP4Heigh.Location = New System.Drawing.Point(360, 274)
        Me.btnP4Heigh.Name = "btnP4Heigh"
        Me.btnP4Heigh.Size = New System.Drawing.Size(75, 23)
        Me.btnP4Heigh.TabIndex = 39
        Me.btnP4Heigh.Text = "고급(&V)..."
        Me.btnP4Heigh.UseVisualStyleBackColor = True
        '
        'panP4B
        '
        Me.panP4B.Controls.Add(Me.txtP4)
        Me.panP4B.Controls.Add(Me.chkP4B)
        Me.panP4B.Controls.Add(Me.Label21)
        Me.panP4B.Enabled = False
        Me.panP4B.Location = New System.Drawing.Point(15, 79)
        Me.panP4B.Name = "panP4B"
        Me.panP4B.Size = New System.Drawing.Size(420, 189)
        Me.panP4B.TabIndex = 36
        '
        'txtP4
        '
        Me.txtP4.Location = New System.Drawing.Point(5, 47)
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Size = New System.Drawing.Size(412, 21)
        Me.txtP4.TabIndex = 36
        '
        'chkP4B
        '
        Me.chkP4B.AutoSize = True
        Me.chkP4B.Location = New System.Drawing.Point(23, 3)
        Me.chkP4B.Name = "chkP4B"
        Me.chkP4B.Size = New System.Drawing.Size(155, 16)
        Me.chkP4B.TabIndex = 34
        Me.chkP4B.Text = "이 레코드 복제 안 함(&N)"
        Me.chkP4B.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(3, 31)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(184, 12)
        Me.Label21.TabIndex = 35
        Me.Label21.Text = "반환된 이름에 추가할 도메인(&O):"
        '
        'chkP4A
        '
        Me.chkP4A.AutoSize = True
        Me.chkP4A.Enabled = False
        Me.chkP4A.Location = New System.Drawing.Point(15, 57)
        Me.chkP4A.Name = "chkP4A"
        Me.chkP4A.Size = New System.Drawing.Size(142, 16)
        Me.chkP4A.TabIndex = 33
        Me.chkP4A.Text = "WINS-R 조회 사용(&U)"
        Me.chkP4A.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(13, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(422, 39)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "DNS 네임스페이스를 쿼리하여 찾지 못한 이름의 역방향 조회에 WINS-R을 사용할 수 있습니다. "
        '
        'tabP5
        '
        Me.tabP5.Controls.Add(Me.panP5)
        Me.tabP5.Controls.Add(Me.chkP5A)
        Me.tabP5.Controls.Add(Me.Label22)
        Me.tabP5.Location = New System.Drawing.Point(4, 21)
        Me.tabP5.Name = "tabP5"
        Me.tabP5.Size = New System.Drawing.Size(455, 353)
        Me.tabP5.TabIndex = 4
        Me.tabP5.Text = "영역 전송"
        Me.tabP5.UseVisualStyleBackColor = True
        '
        'panP5
        '
        Me.panP5.Controls.Add(Me.Label23)
        Me.panP5.Controls.Add(Me.btnP5Notice)
        Me.panP5.Controls.Add(Me.btnP5Edit)
        Me.panP5.Controls.Add(Me.lvP5List)
        Me.panP5.Controls.Add(Me.rdoP5C)
        Me.panP5.Controls.Add(Me.rdoP5B)
        Me.panP5.Controls.Add(Me.rdoP5A)
        Me.panP5.Enabled = False
        Me.panP5.Location = New System.Drawing.Point(15, 68)
        Me.panP5.Name = "panP5"
        Me.panP5.Size = New System.Drawing.Size(437, 281)
        Me.panP5.TabIndex = 36
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(12, 231)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(316, 29)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "영역 업데이트를 알릴 보조 서버를 지정하려면 [알림]을 클릭하십시오."
        '
        'btnP5Notice
        '
        Me.btnP5Notice.Location = New System.Drawing.Point(334, 226)
        Me.btnP5Notice.Name = "btnP5Notice"
        Me.btnP5Notice.Size = New System.Drawing.Size(86, 23)
        Me.btnP5Notice.TabIndex = 26
        Me.btnP5Notice.Text = "알림(&N)..."
        Me.btnP5Notice.UseVisualStyleBackColor = True
        '
        'btnP5Edit
        '
        Me.btnP5Edit.Enabled = False
        Me.btnP5Edit.Location = New System.Drawing.Point(334, 183)
        Me.btnP5Edit.Name = "btnP5Edit"
        Me.btnP5Edit.Size = New System.Drawing.Size(86, 23)
        Me.btnP5Edit.TabIndex = 25
        Me.btnP5Edit.Text = "편집(&E)..."
        Me.btnP5Edit.UseVisualStyleBackColor = True
        '
        'lvP5List
        '
        Me.lvP5List.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colP5ip, Me.colP5Server})
        Me.lvP5List.Location = New System.Drawing.Point(27, 70)
        Me.lvP5List.Name = "lvP5List"
        Me.lvP5List.Size = New System.Drawing.Size(393, 107)
        Me.lvP5List.TabIndex = 24
        Me.lvP5List.UseCompatibleStateImageBehavior = False
        Me.lvP5List.View = System.Windows.Forms.View.Details
        '
        'colP5ip
        '
        Me.colP5ip.Text = "IP 주소"
        Me.colP5ip.Width = 190
        '
        'colP5Server
        '
        Me.colP5Server.Text = "서버 FQDN"
        Me.colP5Server.Width = 190
        '
        'rdoP5C
        '
        Me.rdoP5C.AutoSize = True
        Me.rdoP5C.Location = New System.Drawing.Point(15, 48)
        Me.rdoP5C.Name = "rdoP5C"
        Me.rdoP5C.Size = New System.Drawing.Size(117, 16)
        Me.rdoP5C.TabIndex = 2
        Me.rdoP5C.Text = "다음 서버로만(&H)"
        Me.rdoP5C.UseVisualStyleBackColor = True
        '
        'rdoP5B
        '
        Me.rdoP5B.AutoSize = True
        Me.rdoP5B.Checked = True
        Me.rdoP5B.Location = New System.Drawing.Point(15, 26)
        Me.rdoP5B.Name = "rdoP5B"
        Me.rdoP5B.Size = New System.Drawing.Size(213, 16)
        Me.rdoP5B.TabIndex = 1
        Me.rdoP5B.TabStop = True
        Me.rdoP5B.Text = "이름 서버 탭에 나열된 서버로만(&S)"
        Me.rdoP5B.UseVisualStyleBackColor = True
        '
        'rdoP5A
        '
        Me.rdoP5A.AutoSize = True
        Me.rdoP5A.Location = New System.Drawing.Point(15, 4)
        Me.rdoP5A.Name = "rdoP5A"
        Me.rdoP5A.Size = New System.Drawing.Size(105, 16)
        Me.rdoP5A.TabIndex = 0
        Me.rdoP5A.Text = "아무 서버로(&T)"
        Me.rdoP5A.UseVisualStyleBackColor = True
        '
        'chkP5A
        '
        Me.chkP5A.AutoSize = True
        Me.chkP5A.Enabled = False
        Me.chkP5A.Location = New System.Drawing.Point(15, 45)
        Me.chkP5A.Name = "chkP5A"
        Me.chkP5A.Size = New System.Drawing.Size(127, 16)
        Me.chkP5A.TabIndex = 35
        Me.chkP5A.Text = "영역 전송 허용(&O):"
        Me.chkP5A.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(13, 12)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(422, 20)
        Me.Label22.TabIndex = 34
        Me.Label22.Text = "영역 전송은 영역 복사본을 요청하는 서버로 해당 복사본을 보냅니다."
        '
        'frmPropB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(486, 432)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPropB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.tabP3.ResumeLayout(False)
        Me.tabP3.PerformLayout()
        Me.tabP4.ResumeLayout(False)
        Me.tabP4.PerformLayout()
        Me.panP4B.ResumeLayout(False)
        Me.panP4B.PerformLayout()
        Me.tabP5.ResumeLayout(False)
        Me.tabP5.PerformLayout()
        Me.panP5.ResumeLayout(False)
        Me.panP5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents btnP1Aging As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents comP1Update As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtP1FileName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnP1Change2 As System.Windows.Forms.Button
    Friend WithEvents btnP1Change As System.Windows.Forms.Button
    Friend WithEvents btnP1Stop As System.Windows.Forms.Button
    Friend WithEvents lblActive As System.Windows.Forms.Label
    Friend WithEvents lblKind As System.Windows.Forms.Label
    Friend WithEvents lblState As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents mtxtP24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents mtxtP23 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents mtxtP22 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents mtxtP21 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents comP24 As System.Windows.Forms.ComboBox
    Friend WithEvents comP23 As System.Windows.Forms.ComboBox
    Friend WithEvents comP22 As System.Windows.Forms.ComboBox
    Friend WithEvents comP21 As System.Windows.Forms.ComboBox
    Friend WithEvents txtP24 As System.Windows.Forms.TextBox
    Friend WithEvents txtP23 As System.Windows.Forms.TextBox
    Friend WithEvents txtP22 As System.Windows.Forms.TextBox
    Friend WithEvents txtP21 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnP2Find As System.Windows.Forms.Button
    Friend WithEvents btnP2Num As System.Windows.Forms.Button
    Friend WithEvents txtP2Num As System.Windows.Forms.TextBox
    Friend WithEvents btnP2Find2 As System.Windows.Forms.Button
    Friend WithEvents txtP2Master As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtP2Server As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents btnP3Del As System.Windows.Forms.Button
    Friend WithEvents btnP3Edit As System.Windows.Forms.Button
    Friend WithEvents btnP3Add As System.Windows.Forms.Button
    Friend WithEvents lvP3List As System.Windows.Forms.ListView
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colIP As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents tabP4 As System.Windows.Forms.TabPage
    Friend WithEvents btnP4Heigh As System.Windows.Forms.Button
    Friend WithEvents panP4B As System.Windows.Forms.Panel
    Friend WithEvents chkP4B As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents chkP4A As System.Windows.Forms.CheckBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents tabP5 As System.Windows.Forms.TabPage
    Friend WithEvents panP5 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents btnP5Notice As System.Windows.Forms.Button
    Friend WithEvents btnP5Edit As System.Windows.Forms.Button
    Friend WithEvents lvP5List As System.Windows.Forms.ListView
    Friend WithEvents colP5ip As System.Windows.Forms.ColumnHeader
    Friend WithEvents colP5Server As System.Windows.Forms.ColumnHeader
    Friend WithEvents rdoP5C As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP5B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP5A As System.Windows.Forms.RadioButton
    Friend WithEvents chkP5A As System.Windows.Forms.CheckBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtP4 As System.Windows.Forms.TextBox
End Class
