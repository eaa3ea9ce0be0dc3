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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNew))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.panTop = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.dgLeft = New System.Windows.Forms.DataGridView()
        Me.panStep1 = New System.Windows.Forms.Panel()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnBack = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.panControl = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkStep1 = New System.Windows.Forms.CheckBox()
        Me.panStep2 = New System.Windows.Forms.Panel()
        Me.chkStep2Dir = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtStep2Name = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStep2Dir = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.btnStep2Dir = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cols = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.panStep3 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtStep3 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.panStep4 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.comStep4 = New System.Windows.Forms.ComboBox()
        Me.panStep5 = New System.Windows.Forms.Panel()
        Me.btnStep5BDir = New System.Windows.Forms.Button()
        Me.txtStep5BDir = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtStep5AName = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.rdoStep5A = New System.Windows.Forms.RadioButton()
        Me.groupStep5A = New System.Windows.Forms.GroupBox()
        Me.btnStep5ADir = New System.Windows.Forms.Button()
        Me.txtStep5ADir = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtStep5ASize = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.rdoStep5B = New System.Windows.Forms.RadioButton()
        Me.groupStep5B = New System.Windows.Forms.GroupBox()
        Me.rdoStep5C = New System.Windows.Forms.RadioButton()
        Me.panStep6 = New System.Windows.Forms.Panel()
        Me.rdoStep6D = New System.Windows.Forms.RadioButton()
        Me.groupStep6C = New System.Windows.Forms.GroupBox()
        Me.txtStep6CDir = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.rdoStep6C = New System.Windows.Forms.RadioButton()
        Me.groupStep6B = New System.Windows.Forms.GroupBox()
        Me.btnStep6BDir = New System.Windows.Forms.Button()
        Me.txtStep6BDir = New System.Windows.Forms.TextBox()
        Me.rdoStep6A = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.rdoStep6B = New System.Windows.Forms.RadioButton()
        Me.rdoStep6B1 = New System.Windows.Forms.RadioButton()
        Me.rdoStep6B2 = New System.Windows.Forms.RadioButton()
        Me.comStep6BDrive = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.panStep7 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lvStep7 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.panTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep1.SuspendLayout()
        Me.panControl.SuspendLayout()
        Me.panStep2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep3.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep4.SuspendLayout()
        Me.panStep5.SuspendLayout()
        Me.groupStep5A.SuspendLayout()
        Me.groupStep5B.SuspendLayout()
        Me.panStep6.SuspendLayout()
        Me.groupStep6C.SuspendLayout()
        Me.groupStep6B.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep7.SuspendLayout()
        Me.SuspendLayout()
        '
        'panTop
        '
        Me.panTop.BackColor = System.Drawing.Color.White
        Me.panTop.Controls.Add(Me.lblTitle)
        Me.panTop.Controls.Add(Me.PictureBox1)
        Me.panTop.Location = New System.Drawing.Point(0, 0)
        Me.panTop.Name = "panTop"
        Me.panTop.Size = New System.Drawing.Size(787, 60)
        Me.panTop.TabIndex = 0
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(94, 25)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(455, 16)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "시작하기 전"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(3, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(56, 59)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.dgLeft)
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(167, 399)
        Me.Panel1.TabIndex = 1
        '
        'dgLeft
        '
        Me.dgLeft.AllowUserToAddRows = False
        Me.dgLeft.AllowUserToDeleteRows = False
        Me.dgLeft.AllowUserToResizeColumns = False
        Me.dgLeft.AllowUserToResizeRows = False
        Me.dgLeft.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgLeft.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgLeft.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgLeft.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLeft.ColumnHeadersVisible = False
        Me.dgLeft.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cols})
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.DarkGray
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgLeft.DefaultCellStyle = DataGridViewCellStyle1
        Me.dgLeft.Location = New System.Drawing.Point(3, 6)
        Me.dgLeft.MultiSelect = False
        Me.dgLeft.Name = "dgLeft"
        Me.dgLeft.ReadOnly = True
        Me.dgLeft.RowHeadersVisible = False
        Me.dgLeft.RowTemplate.Height = 23
        Me.dgLeft.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgLeft.Size = New System.Drawing.Size(164, 367)
        Me.dgLeft.TabIndex = 2
        '
        'panStep1
        '
        Me.panStep1.BackColor = System.Drawing.SystemColors.Control
        Me.panStep1.Controls.Add(Me.chkStep1)
        Me.panStep1.Controls.Add(Me.Label1)
        Me.panStep1.Location = New System.Drawing.Point(170, 60)
        Me.panStep1.Name = "panStep1"
        Me.panStep1.Size = New System.Drawing.Size(40, 36)
        Me.panStep1.TabIndex = 2
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(510, 12)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 17
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(329, 12)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 16
        Me.btnNext.Text = "다음(&N) >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Location = New System.Drawing.Point(254, 12)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 15
        Me.btnBack.Text = "< 이전(&P)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(429, 12)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 18
        Me.btnOk.Text = "마침(&F)"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'panControl
        '
        Me.panControl.BackColor = System.Drawing.SystemColors.Control
        Me.panControl.Controls.Add(Me.btnCancel)
        Me.panControl.Controls.Add(Me.btnOk)
        Me.panControl.Controls.Add(Me.btnBack)
        Me.panControl.Controls.Add(Me.btnNext)
        Me.panControl.Location = New System.Drawing.Point(170, 406)
        Me.panControl.Name = "panControl"
        Me.panControl.Size = New System.Drawing.Size(616, 53)
        Me.panControl.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(590, 106)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'chkStep1
        '
        Me.chkStep1.AutoSize = True
        Me.chkStep1.Enabled = False
        Me.chkStep1.Location = New System.Drawing.Point(14, 141)
        Me.chkStep1.Name = "chkStep1"
        Me.chkStep1.Size = New System.Drawing.Size(194, 16)
        Me.chkStep1.TabIndex = 1
        Me.chkStep1.Text = "이 페이지를 다시 표시 안 함(&D)"
        Me.chkStep1.UseVisualStyleBackColor = True
        '
        'panStep2
        '
        Me.panStep2.BackColor = System.Drawing.SystemColors.Control
        Me.panStep2.Controls.Add(Me.PictureBox2)
        Me.panStep2.Controls.Add(Me.Label6)
        Me.panStep2.Controls.Add(Me.btnStep2Dir)
        Me.panStep2.Controls.Add(Me.txtStep2Dir)
        Me.panStep2.Controls.Add(Me.Label5)
        Me.panStep2.Controls.Add(Me.Label4)
        Me.panStep2.Controls.Add(Me.txtStep2Name)
        Me.panStep2.Controls.Add(Me.Label3)
        Me.panStep2.Controls.Add(Me.chkStep2Dir)
        Me.panStep2.Controls.Add(Me.Label2)
        Me.panStep2.Location = New System.Drawing.Point(216, 60)
        Me.panStep2.Name = "panStep2"
        Me.panStep2.Size = New System.Drawing.Size(31, 30)
        Me.panStep2.TabIndex = 20
        '
        'chkStep2Dir
        '
        Me.chkStep2Dir.AutoSize = True
        Me.chkStep2Dir.Location = New System.Drawing.Point(35, 140)
        Me.chkStep2Dir.Name = "chkStep2Dir"
        Me.chkStep2Dir.Size = New System.Drawing.Size(214, 16)
        Me.chkStep2Dir.TabIndex = 1
        Me.chkStep2Dir.Text = "가상 컴퓨터를 다른 위치에 저장(&S)"
        Me.chkStep2Dir.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(590, 57)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "이 가상 컴퓨터의 이름과 위치를 선택하십시오." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "이름은 Hyper-V 관리자에 표시됩니" & _
            "다. 게스트 운영 체제나 작업의 이름과 같이 이 가상 컴퓨터를 쉽게 식별할 수 있는 이름을 사용하는 것이 좋습니다."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "이름(&M):"
        '
        'txtStep2Name
        '
        Me.txtStep2Name.Location = New System.Drawing.Point(93, 75)
        Me.txtStep2Name.Name = "txtStep2Name"
        Me.txtStep2Name.Size = New System.Drawing.Size(375, 21)
        Me.txtStep2Name.TabIndex = 3
        Me.txtStep2Name.Text = "새 가상 컴퓨터"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 106)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(590, 26)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "폴더를 만들거나 기존 폴더를 사용하여 가상 컴퓨터를 저장할 수 있습니다. 폴더를 선택하지 않으면 가상 컴퓨터가 이 서버에 대해 구성된 기본 폴더에 저장됩니다."
        '
        'txtStep2Dir
        '
        Me.txtStep2Dir.Enabled = False
        Me.txtStep2Dir.Location = New System.Drawing.Point(93, 165)
        Me.txtStep2Dir.Name = "txtStep2Dir"
        Me.txtStep2Dir.Size = New System.Drawing.Size(375, 21)
        Me.txtStep2Dir.TabIndex = 6
        Me.txtStep2Dir.Text = "C:\ProgramData\Microsoft\Windows\Hyper-V\"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(33, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 12)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "위치(&L):"
        '
        'btnStep2Dir
        '
        Me.btnStep2Dir.Enabled = False
        Me.btnStep2Dir.Location = New System.Drawing.Point(474, 163)
        Me.btnStep2Dir.Name = "btnStep2Dir"
        Me.btnStep2Dir.Size = New System.Drawing.Size(102, 23)
        Me.btnStep2Dir.TabIndex = 19
        Me.btnStep2Dir.Text = "찾아보기(&B)..."
        Me.btnStep2Dir.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(59, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(543, 26)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "이 가상 컴퓨터의 스냅숏을 만들려면 사용 가능한 공간이 충분한 위치를 선택합니다. 스냅숏에는 가상 컴퓨터 데이터가 포함되며 많은 공간이 필요할 수 있습니다."
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(35, 201)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'cols
        '
        Me.cols.Frozen = True
        Me.cols.HeaderText = "Column1"
        Me.cols.Name = "cols"
        Me.cols.ReadOnly = True
        Me.cols.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.cols.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.cols.Width = 150
        '
        'panStep3
        '
        Me.panStep3.BackColor = System.Drawing.SystemColors.Control
        Me.panStep3.Controls.Add(Me.Label12)
        Me.panStep3.Controls.Add(Me.PictureBox3)
        Me.panStep3.Controls.Add(Me.Label9)
        Me.panStep3.Controls.Add(Me.txtStep3)
        Me.panStep3.Controls.Add(Me.Label10)
        Me.panStep3.Controls.Add(Me.Label11)
        Me.panStep3.Location = New System.Drawing.Point(253, 60)
        Me.panStep3.Name = "panStep3"
        Me.panStep3.Size = New System.Drawing.Size(35, 30)
        Me.panStep3.TabIndex = 21
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(28, 95)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 21
        Me.PictureBox3.TabStop = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(53, 92)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(547, 26)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "가상 컴퓨터에 할당할 메모리 양을 결정할 경우 가상 컴퓨터를 사용할 목적과 가상 컴퓨터에 실행할 운영 체제를 고려하십시오."
        '
        'txtStep3
        '
        Me.txtStep3.Location = New System.Drawing.Point(102, 57)
        Me.txtStep3.Name = "txtStep3"
        Me.txtStep3.Size = New System.Drawing.Size(77, 21)
        Me.txtStep3.TabIndex = 3
        Me.txtStep3.Text = "512"
        Me.txtStep3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(26, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 12)
        Me.Label10.TabIndex = 2
        Me.Label10.Text = "메모리(&M):"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(12, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(590, 36)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "이 가상 컴퓨터에 할당할 메모리 용량을 지정하십시오. 8MB에서 65536MB까지 지정할 수 있습니다. 성능을 높이려면 운영 체제에 대해 권장되는 최소 용량보다 크게 지" & _
            "정하십시오."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(185, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(24, 12)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "MB"
        '
        'panStep4
        '
        Me.panStep4.BackColor = System.Drawing.SystemColors.Control
        Me.panStep4.Controls.Add(Me.comStep4)
        Me.panStep4.Controls.Add(Me.Label13)
        Me.panStep4.Controls.Add(Me.Label14)
        Me.panStep4.Location = New System.Drawing.Point(297, 66)
        Me.panStep4.Name = "panStep4"
        Me.panStep4.Size = New System.Drawing.Size(35, 23)
        Me.panStep4.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(26, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "연결(&O):"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(590, 36)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "각각의 새 가상 컴퓨터에는 네트워크 어댑터가 포함되어 있습니다. 가상 네트워크를 사용하도록 네트워크 어댑터를 구성하거나, 연결이 끊긴 상태로 네트워크 어댑터를 둘 수" & _
            " 있습니다."
        '
        'comStep4
        '
        Me.comStep4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comStep4.FormattingEnabled = True
        Me.comStep4.Items.AddRange(New Object() {"연결되지 않음"})
        Me.comStep4.Location = New System.Drawing.Point(84, 57)
        Me.comStep4.Name = "comStep4"
        Me.comStep4.Size = New System.Drawing.Size(315, 20)
        Me.comStep4.TabIndex = 3
        '
        'panStep5
        '
        Me.panStep5.BackColor = System.Drawing.SystemColors.Control
        Me.panStep5.Controls.Add(Me.rdoStep5C)
        Me.panStep5.Controls.Add(Me.groupStep5B)
        Me.panStep5.Controls.Add(Me.rdoStep5B)
        Me.panStep5.Controls.Add(Me.groupStep5A)
        Me.panStep5.Controls.Add(Me.rdoStep5A)
        Me.panStep5.Controls.Add(Me.Label17)
        Me.panStep5.Location = New System.Drawing.Point(349, 62)
        Me.panStep5.Name = "panStep5"
        Me.panStep5.Size = New System.Drawing.Size(26, 28)
        Me.panStep5.TabIndex = 23
        '
        'btnStep5BDir
        '
        Me.btnStep5BDir.Enabled = False
        Me.btnStep5BDir.Location = New System.Drawing.Point(457, 18)
        Me.btnStep5BDir.Name = "btnStep5BDir"
        Me.btnStep5BDir.Size = New System.Drawing.Size(102, 23)
        Me.btnStep5BDir.TabIndex = 19
        Me.btnStep5BDir.Text = "찾아보기(&B)..."
        Me.btnStep5BDir.UseVisualStyleBackColor = True
        '
        'txtStep5BDir
        '
        Me.txtStep5BDir.Location = New System.Drawing.Point(76, 20)
        Me.txtStep5BDir.Name = "txtStep5BDir"
        Me.txtStep5BDir.Size = New System.Drawing.Size(375, 21)
        Me.txtStep5BDir.TabIndex = 6
        Me.txtStep5BDir.Text = "C:\Users\Public\Documents\Hyper-V\Virtual Hard Disks\"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 12)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "위치(&L):"
        '
        'txtStep5AName
        '
        Me.txtStep5AName.Location = New System.Drawing.Point(76, 14)
        Me.txtStep5AName.Name = "txtStep5AName"
        Me.txtStep5AName.Size = New System.Drawing.Size(375, 21)
        Me.txtStep5AName.TabIndex = 3
        Me.txtStep5AName.Text = "새 가상 컴퓨터.vhd"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(16, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 12)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "이름(&M):"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(12, 15)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(590, 26)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "가상 컴퓨터에는 운영 체제를 설치할 수 있는 저장소가 있어야 합니다. 저장소를 지금 지정하거나 가상 컴퓨터의 속성을 수정하여 나중에 구성할 수 있습니다."
        '
        'rdoStep5A
        '
        Me.rdoStep5A.AutoSize = True
        Me.rdoStep5A.Checked = True
        Me.rdoStep5A.Location = New System.Drawing.Point(14, 48)
        Me.rdoStep5A.Name = "rdoStep5A"
        Me.rdoStep5A.Size = New System.Drawing.Size(174, 16)
        Me.rdoStep5A.TabIndex = 22
        Me.rdoStep5A.TabStop = True
        Me.rdoStep5A.Text = "가상 하드 디스크 만들기(&C)"
        Me.rdoStep5A.UseVisualStyleBackColor = True
        '
        'groupStep5A
        '
        Me.groupStep5A.Controls.Add(Me.Label18)
        Me.groupStep5A.Controls.Add(Me.txtStep5ASize)
        Me.groupStep5A.Controls.Add(Me.Label15)
        Me.groupStep5A.Controls.Add(Me.btnStep5ADir)
        Me.groupStep5A.Controls.Add(Me.txtStep5ADir)
        Me.groupStep5A.Controls.Add(Me.Label7)
        Me.groupStep5A.Controls.Add(Me.txtStep5AName)
        Me.groupStep5A.Controls.Add(Me.Label16)
        Me.groupStep5A.Location = New System.Drawing.Point(31, 64)
        Me.groupStep5A.Name = "groupStep5A"
        Me.groupStep5A.Size = New System.Drawing.Size(571, 98)
        Me.groupStep5A.TabIndex = 23
        Me.groupStep5A.TabStop = False
        '
        'btnStep5ADir
        '
        Me.btnStep5ADir.Enabled = False
        Me.btnStep5ADir.Location = New System.Drawing.Point(457, 38)
        Me.btnStep5ADir.Name = "btnStep5ADir"
        Me.btnStep5ADir.Size = New System.Drawing.Size(102, 23)
        Me.btnStep5ADir.TabIndex = 22
        Me.btnStep5ADir.Text = "찾아보기(&B)..."
        Me.btnStep5ADir.UseVisualStyleBackColor = True
        '
        'txtStep5ADir
        '
        Me.txtStep5ADir.Location = New System.Drawing.Point(76, 40)
        Me.txtStep5ADir.Name = "txtStep5ADir"
        Me.txtStep5ADir.Size = New System.Drawing.Size(375, 21)
        Me.txtStep5ADir.TabIndex = 21
        Me.txtStep5ADir.Text = "C:\ProgramData\Microsoft\Windows\Hyper-V\"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 46)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 12)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "위치(&L):"
        '
        'txtStep5ASize
        '
        Me.txtStep5ASize.Location = New System.Drawing.Point(76, 67)
        Me.txtStep5ASize.Name = "txtStep5ASize"
        Me.txtStep5ASize.Size = New System.Drawing.Size(52, 21)
        Me.txtStep5ASize.TabIndex = 24
        Me.txtStep5ASize.Text = "127"
        Me.txtStep5ASize.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 73)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 12)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "크기(&S):"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(134, 70)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 12)
        Me.Label18.TabIndex = 25
        Me.Label18.Text = "GB(최대: 2040GB)"
        '
        'rdoStep5B
        '
        Me.rdoStep5B.AutoSize = True
        Me.rdoStep5B.Enabled = False
        Me.rdoStep5B.Location = New System.Drawing.Point(14, 168)
        Me.rdoStep5B.Name = "rdoStep5B"
        Me.rdoStep5B.Size = New System.Drawing.Size(189, 16)
        Me.rdoStep5B.TabIndex = 24
        Me.rdoStep5B.Text = "기존 가상 하드 디스크 사용(&U)"
        Me.rdoStep5B.UseVisualStyleBackColor = True
        '
        'groupStep5B
        '
        Me.groupStep5B.Controls.Add(Me.txtStep5BDir)
        Me.groupStep5B.Controls.Add(Me.Label8)
        Me.groupStep5B.Controls.Add(Me.btnStep5BDir)
        Me.groupStep5B.Enabled = False
        Me.groupStep5B.Location = New System.Drawing.Point(31, 184)
        Me.groupStep5B.Name = "groupStep5B"
        Me.groupStep5B.Size = New System.Drawing.Size(571, 60)
        Me.groupStep5B.TabIndex = 25
        Me.groupStep5B.TabStop = False
        '
        'rdoStep5C
        '
        Me.rdoStep5C.AutoSize = True
        Me.rdoStep5C.Enabled = False
        Me.rdoStep5C.Location = New System.Drawing.Point(14, 250)
        Me.rdoStep5C.Name = "rdoStep5C"
        Me.rdoStep5C.Size = New System.Drawing.Size(201, 16)
        Me.rdoStep5C.TabIndex = 26
        Me.rdoStep5C.Text = "나중에 가상 하드 디스크 연결(&A)"
        Me.rdoStep5C.UseVisualStyleBackColor = True
        '
        'panStep6
        '
        Me.panStep6.BackColor = System.Drawing.SystemColors.Control
        Me.panStep6.Controls.Add(Me.PictureBox4)
        Me.panStep6.Controls.Add(Me.Label20)
        Me.panStep6.Controls.Add(Me.rdoStep6B)
        Me.panStep6.Controls.Add(Me.rdoStep6D)
        Me.panStep6.Controls.Add(Me.groupStep6C)
        Me.panStep6.Controls.Add(Me.rdoStep6C)
        Me.panStep6.Controls.Add(Me.groupStep6B)
        Me.panStep6.Controls.Add(Me.rdoStep6A)
        Me.panStep6.Controls.Add(Me.Label24)
        Me.panStep6.Location = New System.Drawing.Point(196, 117)
        Me.panStep6.Name = "panStep6"
        Me.panStep6.Size = New System.Drawing.Size(559, 283)
        Me.panStep6.TabIndex = 24
        '
        'rdoStep6D
        '
        Me.rdoStep6D.AutoSize = True
        Me.rdoStep6D.Enabled = False
        Me.rdoStep6D.Location = New System.Drawing.Point(14, 233)
        Me.rdoStep6D.Name = "rdoStep6D"
        Me.rdoStep6D.Size = New System.Drawing.Size(281, 16)
        Me.rdoStep6D.TabIndex = 26
        Me.rdoStep6D.Text = "네트워크 기반 설치 서버에서 운영 체제 설치(&E)"
        Me.rdoStep6D.UseVisualStyleBackColor = True
        '
        'groupStep6C
        '
        Me.groupStep6C.Controls.Add(Me.txtStep6CDir)
        Me.groupStep6C.Controls.Add(Me.Label19)
        Me.groupStep6C.Controls.Add(Me.Button1)
        Me.groupStep6C.Enabled = False
        Me.groupStep6C.Location = New System.Drawing.Point(31, 177)
        Me.groupStep6C.Name = "groupStep6C"
        Me.groupStep6C.Size = New System.Drawing.Size(571, 50)
        Me.groupStep6C.TabIndex = 25
        Me.groupStep6C.TabStop = False
        Me.groupStep6C.Text = "미디어"
        '
        'txtStep6CDir
        '
        Me.txtStep6CDir.Location = New System.Drawing.Point(196, 18)
        Me.txtStep6CDir.Name = "txtStep6CDir"
        Me.txtStep6CDir.Size = New System.Drawing.Size(255, 21)
        Me.txtStep6CDir.TabIndex = 6
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(16, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(161, 12)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "가상 플로피 디스크(.vfd)(&V):"
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(457, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 23)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "찾아보기(&B)..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'rdoStep6C
        '
        Me.rdoStep6C.AutoSize = True
        Me.rdoStep6C.Enabled = False
        Me.rdoStep6C.Location = New System.Drawing.Point(14, 156)
        Me.rdoStep6C.Name = "rdoStep6C"
        Me.rdoStep6C.Size = New System.Drawing.Size(254, 16)
        Me.rdoStep6C.TabIndex = 24
        Me.rdoStep6C.Text = "부팅 플로피 디스크에서 운영 체제 설치(&O)"
        Me.rdoStep6C.UseVisualStyleBackColor = True
        '
        'groupStep6B
        '
        Me.groupStep6B.Controls.Add(Me.comStep6BDrive)
        Me.groupStep6B.Controls.Add(Me.rdoStep6B2)
        Me.groupStep6B.Controls.Add(Me.rdoStep6B1)
        Me.groupStep6B.Controls.Add(Me.btnStep6BDir)
        Me.groupStep6B.Controls.Add(Me.txtStep6BDir)
        Me.groupStep6B.Location = New System.Drawing.Point(31, 79)
        Me.groupStep6B.Name = "groupStep6B"
        Me.groupStep6B.Size = New System.Drawing.Size(571, 72)
        Me.groupStep6B.TabIndex = 23
        Me.groupStep6B.TabStop = False
        Me.groupStep6B.Text = "미디어"
        '
        'btnStep6BDir
        '
        Me.btnStep6BDir.Enabled = False
        Me.btnStep6BDir.Location = New System.Drawing.Point(457, 41)
        Me.btnStep6BDir.Name = "btnStep6BDir"
        Me.btnStep6BDir.Size = New System.Drawing.Size(102, 23)
        Me.btnStep6BDir.TabIndex = 22
        Me.btnStep6BDir.Text = "찾아보기(&B)..."
        Me.btnStep6BDir.UseVisualStyleBackColor = True
        '
        'txtStep6BDir
        '
        Me.txtStep6BDir.Location = New System.Drawing.Point(196, 42)
        Me.txtStep6BDir.Name = "txtStep6BDir"
        Me.txtStep6BDir.Size = New System.Drawing.Size(255, 21)
        Me.txtStep6BDir.TabIndex = 21
        '
        'rdoStep6A
        '
        Me.rdoStep6A.AutoSize = True
        Me.rdoStep6A.Location = New System.Drawing.Point(14, 35)
        Me.rdoStep6A.Name = "rdoStep6A"
        Me.rdoStep6A.Size = New System.Drawing.Size(160, 16)
        Me.rdoStep6A.TabIndex = 22
        Me.rdoStep6A.Text = "나중에 운영 체제 설치(&L)"
        Me.rdoStep6A.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(12, 15)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(590, 21)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "설치 미디어에 액세스할 수 있는 경우 지금 운영 체제를 설치할 수 있으며, 나중에 설치할 수도 있습니다."
        '
        'rdoStep6B
        '
        Me.rdoStep6B.AutoSize = True
        Me.rdoStep6B.Checked = True
        Me.rdoStep6B.Location = New System.Drawing.Point(14, 58)
        Me.rdoStep6B.Name = "rdoStep6B"
        Me.rdoStep6B.Size = New System.Drawing.Size(259, 16)
        Me.rdoStep6B.TabIndex = 27
        Me.rdoStep6B.TabStop = True
        Me.rdoStep6B.Text = "부팅 CD/DVD-ROM에서 운영 체제 설치(&C)"
        Me.rdoStep6B.UseVisualStyleBackColor = True
        '
        'rdoStep6B1
        '
        Me.rdoStep6B1.AutoSize = True
        Me.rdoStep6B1.Checked = True
        Me.rdoStep6B1.Location = New System.Drawing.Point(18, 20)
        Me.rdoStep6B1.Name = "rdoStep6B1"
        Me.rdoStep6B1.Size = New System.Drawing.Size(172, 16)
        Me.rdoStep6B1.TabIndex = 23
        Me.rdoStep6B1.Text = "실제 CD/DVD 드라이브(&H):"
        Me.rdoStep6B1.UseVisualStyleBackColor = True
        '
        'rdoStep6B2
        '
        Me.rdoStep6B2.AutoSize = True
        Me.rdoStep6B2.Location = New System.Drawing.Point(18, 45)
        Me.rdoStep6B2.Name = "rdoStep6B2"
        Me.rdoStep6B2.Size = New System.Drawing.Size(135, 16)
        Me.rdoStep6B2.TabIndex = 24
        Me.rdoStep6B2.Text = "이미지 파일(.iso)(&I):"
        Me.rdoStep6B2.UseVisualStyleBackColor = True
        '
        'comStep6BDrive
        '
        Me.comStep6BDrive.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comStep6BDrive.FormattingEnabled = True
        Me.comStep6BDrive.Items.AddRange(New Object() {"D:"})
        Me.comStep6BDrive.Location = New System.Drawing.Point(196, 17)
        Me.comStep6BDrive.Name = "comStep6BDrive"
        Me.comStep6BDrive.Size = New System.Drawing.Size(97, 20)
        Me.comStep6BDrive.TabIndex = 25
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(57, 252)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(545, 26)
        Me.Label20.TabIndex = 28
        Me.Label20.Text = "네트워크 어댑터의 연결이 끊어졌습니다. 네트워크 기반 설치를 수행하려면 [네트워킹 구성] 페이지로 돌아가서 네트워크 어댑터를 연결하십시오."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(31, 255)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 29
        Me.PictureBox4.TabStop = False
        '
        'panStep7
        '
        Me.panStep7.BackColor = System.Drawing.SystemColors.Control
        Me.panStep7.Controls.Add(Me.lvStep7)
        Me.panStep7.Controls.Add(Me.Label23)
        Me.panStep7.Controls.Add(Me.Label21)
        Me.panStep7.Controls.Add(Me.Label22)
        Me.panStep7.Location = New System.Drawing.Point(445, 66)
        Me.panStep7.Name = "panStep7"
        Me.panStep7.Size = New System.Drawing.Size(33, 33)
        Me.panStep7.TabIndex = 25
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 39)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(33, 12)
        Me.Label21.TabIndex = 2
        Me.Label21.Text = "설명:"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(12, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(590, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "새 가상 컴퓨터 마법사를 완료했습니다. 다음과 같은 가상 컴퓨터가 만들어집니다."
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(9, 204)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(590, 15)
        Me.Label23.TabIndex = 3
        Me.Label23.Text = "가상 컴퓨터를 만들고 마법사를 닫으려면 [마침]을 클릭하십시오."
        '
        'lvStep7
        '
        Me.lvStep7.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvStep7.FullRowSelect = True
        Me.lvStep7.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvStep7.Location = New System.Drawing.Point(24, 58)
        Me.lvStep7.MultiSelect = False
        Me.lvStep7.Name = "lvStep7"
        Me.lvStep7.Size = New System.Drawing.Size(527, 138)
        Me.lvStep7.TabIndex = 4
        Me.lvStep7.UseCompatibleStateImageBehavior = False
        Me.lvStep7.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Width = 500
        '
        'frmNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 455)
        Me.Controls.Add(Me.panStep7)
        Me.Controls.Add(Me.panStep6)
        Me.Controls.Add(Me.panStep5)
        Me.Controls.Add(Me.panStep4)
        Me.Controls.Add(Me.panStep3)
        Me.Controls.Add(Me.panStep2)
        Me.Controls.Add(Me.panControl)
        Me.Controls.Add(Me.panStep1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "새 가상 컴퓨터 마법사"
        Me.panTop.ResumeLayout(False)
        Me.panTop.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.dgLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep1.ResumeLayout(False)
        Me.panStep1.PerformLayout()
        Me.panControl.ResumeLayout(False)
        Me.panStep2.ResumeLayout(False)
        Me.panStep2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep3.ResumeLayout(False)
        Me.panStep3.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep4.ResumeLayout(False)
        Me.panStep4.PerformLayout()
        Me.panStep5.ResumeLayout(False)
        Me.panStep5.PerformLayout()
        Me.groupStep5A.ResumeLayout(False)
        Me.groupStep5A.PerformLayout()
        Me.groupStep5B.ResumeLayout(False)
        Me.groupStep5B.PerformLayout()
        Me.panStep6.ResumeLayout(False)
        Me.panStep6.PerformLayout()
        Me.groupStep6C.ResumeLayout(False)
        Me.groupStep6C.PerformLayout()
        Me.groupStep6B.ResumeLayout(False)
        Me.groupStep6B.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep7.ResumeLayout(False)
        Me.panStep7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents dgLeft As System.Windows.Forms.DataGridView
    Friend WithEvents panStep1 As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents panControl As System.Windows.Forms.Panel
    Friend WithEvents chkStep1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents panStep2 As System.Windows.Forms.Panel
    Friend WithEvents chkStep2Dir As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtStep2Dir As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStep2Name As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnStep2Dir As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cols As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panStep3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtStep3 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents panStep4 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents comStep4 As System.Windows.Forms.ComboBox
    Friend WithEvents panStep5 As System.Windows.Forms.Panel
    Friend WithEvents btnStep5BDir As System.Windows.Forms.Button
    Friend WithEvents txtStep5BDir As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtStep5AName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents groupStep5A As System.Windows.Forms.GroupBox
    Friend WithEvents txtStep5ASize As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents btnStep5ADir As System.Windows.Forms.Button
    Friend WithEvents txtStep5ADir As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdoStep5A As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep5C As System.Windows.Forms.RadioButton
    Friend WithEvents groupStep5B As System.Windows.Forms.GroupBox
    Friend WithEvents rdoStep5B As System.Windows.Forms.RadioButton
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents panStep6 As System.Windows.Forms.Panel
    Friend WithEvents rdoStep6B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep6D As System.Windows.Forms.RadioButton
    Friend WithEvents groupStep6C As System.Windows.Forms.GroupBox
    Friend WithEvents txtStep6CDir As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents rdoStep6C As System.Windows.Forms.RadioButton
    Friend WithEvents groupStep6B As System.Windows.Forms.GroupBox
    Friend WithEvents btnStep6BDir As System.Windows.Forms.Button
    Friend WithEvents txtStep6BDir As System.Windows.Forms.TextBox
    Friend WithEvents rdoStep6A As System.Windows.Forms.RadioButton
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents rdoStep6B2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoStep6B1 As System.Windows.Forms.RadioButton
    Friend WithEvents comStep6BDrive As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents panStep7 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lvStep7 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
End Class
