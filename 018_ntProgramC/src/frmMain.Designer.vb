Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tpanMain = New System.Windows.Forms.TableLayoutPanel()
        Me.panTop = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.tpanMiddle = New System.Windows.Forms.TableLayoutPanel()
        Me.dgLeft = New System.Windows.Forms.DataGridView()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tpanCenter = New System.Windows.Forms.TableLayoutPanel()
        Me.panCenter = New System.Windows.Forms.Panel()
        Me.panUnder = New System.Windows.Forms.Panel()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.panStep1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgStep1 = New System.Windows.Forms.DataGridView()
        Me.step1col1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.step1col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblStep1Help = New System.Windows.Forms.Label()
        Me.chkStep1 = New System.Windows.Forms.CheckBox()
        Me.panStep2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panStep3 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.panStep4 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.panStep5 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.panStep6 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.clstStep6 = New System.Windows.Forms.CheckedListBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.lblStep6 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.panStep7 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tvStep7 = New System.Windows.Forms.TreeView()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.lblStep7 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.panStep8 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.panStep9 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.panStep10 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lvStep10 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.panStep11 = New System.Windows.Forms.Panel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.panStep12 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.clstStep12 = New System.Windows.Forms.CheckedListBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lblStep12 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.panStep13 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.tvStep13 = New System.Windows.Forms.TreeView()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.lblStep13 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.panStep14 = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.tvStep14 = New System.Windows.Forms.TreeView()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.lblStep14 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.panStep15 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.tvStep15 = New System.Windows.Forms.TreeView()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblStep15 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.panStep16 = New System.Windows.Forms.Panel()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.panStep17 = New System.Windows.Forms.Panel()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.clstStep17 = New System.Windows.Forms.CheckedListBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.lblStep17 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.panStep18 = New System.Windows.Forms.Panel()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.tvStep18 = New System.Windows.Forms.TreeView()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.lblStep18 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.panStep19 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.lvStep19 = New System.Windows.Forms.ListView()
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnStep19Add = New System.Windows.Forms.Button()
        Me.btnStep19Del = New System.Windows.Forms.Button()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.panStep20 = New System.Windows.Forms.Panel()
        Me.lblStep20Msg = New System.Windows.Forms.Label()
        Me.lblStep20 = New System.Windows.Forms.Label()
        Me.tvStep20 = New System.Windows.Forms.TreeView()
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.tpanMain.SuspendLayout()
        Me.panTop.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpanMiddle.SuspendLayout()
        CType(Me.dgLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpanCenter.SuspendLayout()
        Me.panCenter.SuspendLayout()
        Me.panUnder.SuspendLayout()
        Me.panStep1.SuspendLayout()
        CType(Me.dgStep1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panStep2.SuspendLayout()
        Me.panStep3.SuspendLayout()
        Me.panStep4.SuspendLayout()
        Me.panStep5.SuspendLayout()
        Me.panStep6.SuspendLayout()
        Me.panStep7.SuspendLayout()
        Me.panStep8.SuspendLayout()
        Me.panStep9.SuspendLayout()
        Me.panStep10.SuspendLayout()
        Me.panStep11.SuspendLayout()
        Me.panStep12.SuspendLayout()
        Me.panStep13.SuspendLayout()
        Me.panStep14.SuspendLayout()
        Me.panStep15.SuspendLayout()
        Me.panStep16.SuspendLayout()
        Me.panStep17.SuspendLayout()
        Me.panStep18.SuspendLayout()
        Me.panStep19.SuspendLayout()
        Me.panStep20.SuspendLayout()
        Me.SuspendLayout()
        '
        'tpanMain
        '
        Me.tpanMain.ColumnCount = 1
        Me.tpanMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanMain.Controls.Add(Me.panTop, 0, 0)
        Me.tpanMain.Controls.Add(Me.tpanMiddle, 0, 1)
        Me.tpanMain.Controls.Add(Me.panUnder, 0, 2)
        Me.tpanMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpanMain.Location = New System.Drawing.Point(0, 0)
        Me.tpanMain.Name = "tpanMain"
        Me.tpanMain.RowCount = 3
        Me.tpanMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tpanMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 45.0!))
        Me.tpanMain.Size = New System.Drawing.Size(784, 561)
        Me.tpanMain.TabIndex = 0
        '
        'panTop
        '
        Me.panTop.BackColor = System.Drawing.Color.White
        Me.panTop.Controls.Add(Me.PictureBox1)
        Me.panTop.Controls.Add(Me.lblTitle)
        Me.panTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panTop.Location = New System.Drawing.Point(0, 0)
        Me.panTop.Margin = New System.Windows.Forms.Padding(0)
        Me.panTop.Name = "panTop"
        Me.panTop.Size = New System.Drawing.Size(784, 60)
        Me.panTop.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("굴림", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(72, 22)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(93, 14)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "프로그램 선택"
        '
        'tpanMiddle
        '
        Me.tpanMiddle.ColumnCount = 2
        Me.tpanMiddle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.tpanMiddle.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanMiddle.Controls.Add(Me.dgLeft, 0, 0)
        Me.tpanMiddle.Controls.Add(Me.tpanCenter, 1, 0)
        Me.tpanMiddle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpanMiddle.Location = New System.Drawing.Point(0, 60)
        Me.tpanMiddle.Margin = New System.Windows.Forms.Padding(0)
        Me.tpanMiddle.Name = "tpanMiddle"
        Me.tpanMiddle.RowCount = 1
        Me.tpanMiddle.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanMiddle.Size = New System.Drawing.Size(784, 456)
        Me.tpanMiddle.TabIndex = 1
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
        Me.dgLeft.ColumnHeadersVisible = False
        Me.dgLeft.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colSet})
        Me.dgLeft.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgLeft.Location = New System.Drawing.Point(3, 3)
        Me.dgLeft.MultiSelect = False
        Me.dgLeft.Name = "dgLeft"
        Me.dgLeft.ReadOnly = True
        Me.dgLeft.RowHeadersVisible = False
        Me.dgLeft.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgLeft.Size = New System.Drawing.Size(174, 450)
        Me.dgLeft.TabIndex = 0
        '
        'colName
        '
        Me.colName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.colName.DataPropertyName = "Name"
        Me.colName.HeaderText = "단계"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'colSet
        '
        Me.colSet.DataPropertyName = "Set"
        Me.colSet.HeaderText = "상태"
        Me.colSet.Name = "colSet"
        Me.colSet.ReadOnly = True
        Me.colSet.Visible = False
        '
        'tpanCenter
        '
        Me.tpanCenter.ColumnCount = 1
        Me.tpanCenter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanCenter.Controls.Add(Me.panCenter, 0, 0)
        Me.tpanCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpanCenter.Location = New System.Drawing.Point(180, 0)
        Me.tpanCenter.Margin = New System.Windows.Forms.Padding(0)
        Me.tpanCenter.Name = "tpanCenter"
        Me.tpanCenter.RowCount = 1
        Me.tpanCenter.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tpanCenter.Size = New System.Drawing.Size(604, 456)
        Me.tpanCenter.TabIndex = 1
        '
        'panCenter
        '
        Me.panCenter.Controls.Add(Me.panStep1)
        Me.panCenter.Controls.Add(Me.panStep2)
        Me.panCenter.Controls.Add(Me.panStep3)
        Me.panCenter.Controls.Add(Me.panStep4)
        Me.panCenter.Controls.Add(Me.panStep5)
        Me.panCenter.Controls.Add(Me.panStep6)
        Me.panCenter.Controls.Add(Me.panStep7)
        Me.panCenter.Controls.Add(Me.panStep8)
        Me.panCenter.Controls.Add(Me.panStep9)
        Me.panCenter.Controls.Add(Me.panStep10)
        Me.panCenter.Controls.Add(Me.panStep11)
        Me.panCenter.Controls.Add(Me.panStep12)
        Me.panCenter.Controls.Add(Me.panStep13)
        Me.panCenter.Controls.Add(Me.panStep14)
        Me.panCenter.Controls.Add(Me.panStep15)
        Me.panCenter.Controls.Add(Me.panStep16)
        Me.panCenter.Controls.Add(Me.panStep17)
        Me.panCenter.Controls.Add(Me.panStep18)
        Me.panCenter.Controls.Add(Me.panStep19)
        Me.panCenter.Controls.Add(Me.panStep20)
        Me.panCenter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panCenter.Location = New System.Drawing.Point(3, 3)
        Me.panCenter.Name = "panCenter"
        Me.panCenter.Size = New System.Drawing.Size(598, 450)
        Me.panCenter.TabIndex = 0
        '
        'panUnder
        '
        Me.panUnder.Controls.Add(Me.btnPrev)
        Me.panUnder.Controls.Add(Me.btnNext)
        Me.panUnder.Controls.Add(Me.btnOk)
        Me.panUnder.Controls.Add(Me.btnCancel)
        Me.panUnder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panUnder.Location = New System.Drawing.Point(0, 516)
        Me.panUnder.Margin = New System.Windows.Forms.Padding(0)
        Me.panUnder.Name = "panUnder"
        Me.panUnder.Size = New System.Drawing.Size(784, 45)
        Me.panUnder.TabIndex = 2
        '
        'btnPrev
        '
        Me.btnPrev.Location = New System.Drawing.Point(440, 11)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(75, 23)
        Me.btnPrev.TabIndex = 0
        Me.btnPrev.Text = "< 이전(&P)"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(521, 11)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "다음(&N) >"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(608, 11)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "마침(&F)"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(695, 11)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'panStep1
        '
        Me.panStep1.Controls.Add(Me.Label1)
        Me.panStep1.Controls.Add(Me.dgStep1)
        Me.panStep1.Controls.Add(Me.Label4)
        Me.panStep1.Controls.Add(Me.lblStep1Help)
        Me.panStep1.Controls.Add(Me.chkStep1)
        Me.panStep1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep1.Location = New System.Drawing.Point(0, 0)
        Me.panStep1.Name = "panStep1"
        Me.panStep1.Size = New System.Drawing.Size(598, 450)
        Me.panStep1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "이 서버에 설치할 프로그램을 하나 이상 선택하십시오."
        '
        'dgStep1
        '
        Me.dgStep1.AllowUserToAddRows = False
        Me.dgStep1.AllowUserToDeleteRows = False
        Me.dgStep1.AllowUserToResizeRows = False
        Me.dgStep1.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgStep1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.step1col1, Me.step1col2})
        Me.dgStep1.Location = New System.Drawing.Point(20, 55)
        Me.dgStep1.MultiSelect = False
        Me.dgStep1.Name = "dgStep1"
        Me.dgStep1.RowHeadersVisible = False
        Me.dgStep1.Size = New System.Drawing.Size(300, 260)
        Me.dgStep1.TabIndex = 1
        '
        'step1col1
        '
        Me.step1col1.HeaderText = ""
        Me.step1col1.Name = "step1col1"
        Me.step1col1.Width = 30
        '
        'step1col2
        '
        Me.step1col2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.step1col2.HeaderText = "프로그램"
        Me.step1col2.Name = "step1col2"
        Me.step1col2.ReadOnly = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(340, 55)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "설명:"
        '
        'lblStep1Help
        '
        Me.lblStep1Help.Location = New System.Drawing.Point(340, 75)
        Me.lblStep1Help.Name = "lblStep1Help"
        Me.lblStep1Help.Size = New System.Drawing.Size(240, 120)
        Me.lblStep1Help.TabIndex = 3
        Me.lblStep1Help.Text = "선택한 프로그램을 이 서버에 설치합니다. 설치할 구성 요소와 기능은 다음 단계에서 선택합니다."
        '
        'chkStep1
        '
        Me.chkStep1.AutoSize = True
        Me.chkStep1.Location = New System.Drawing.Point(20, 330)
        Me.chkStep1.Name = "chkStep1"
        Me.chkStep1.Size = New System.Drawing.Size(148, 16)
        Me.chkStep1.TabIndex = 4
        Me.chkStep1.Text = "모든 사용자에게 설치"
        Me.chkStep1.UseVisualStyleBackColor = True
        '
        'panStep2
        '
        Me.panStep2.Controls.Add(Me.Label2)
        Me.panStep2.Controls.Add(Me.Label3)
        Me.panStep2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep2.Location = New System.Drawing.Point(0, 0)
        Me.panStep2.Name = "panStep2"
        Me.panStep2.Size = New System.Drawing.Size(598, 450)
        Me.panStep2.TabIndex = 1
        Me.panStep2.Visible = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(560, 36)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "이 마법사를 사용하여 선택한 프로그램을 이 서버에 설치합니다."
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(20, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(560, 60)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep3
        '
        Me.panStep3.Controls.Add(Me.Label5)
        Me.panStep3.Controls.Add(Me.Label6)
        Me.panStep3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep3.Location = New System.Drawing.Point(0, 0)
        Me.panStep3.Name = "panStep3"
        Me.panStep3.Size = New System.Drawing.Size(598, 450)
        Me.panStep3.TabIndex = 2
        Me.panStep3.Visible = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(20, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(560, 36)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "설치하기 전에 다음 사항을 확인하십시오."
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(20, 70)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(560, 60)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "· 관리자 계정으로 로그온해야 합니다." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "· 설치하는 동안 다른 프로그램을 닫으십시오."
        '
        'panStep4
        '
        Me.panStep4.Controls.Add(Me.Label7)
        Me.panStep4.Controls.Add(Me.Label8)
        Me.panStep4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep4.Location = New System.Drawing.Point(0, 0)
        Me.panStep4.Name = "panStep4"
        Me.panStep4.Size = New System.Drawing.Size(598, 450)
        Me.panStep4.TabIndex = 3
        Me.panStep4.Visible = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(20, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(560, 36)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "이 서버는 설치 요구 사항을 충족합니다."
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(20, 70)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(560, 60)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep5
        '
        Me.panStep5.Controls.Add(Me.Label9)
        Me.panStep5.Controls.Add(Me.Label10)
        Me.panStep5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep5.Location = New System.Drawing.Point(0, 0)
        Me.panStep5.Name = "panStep5"
        Me.panStep5.Size = New System.Drawing.Size(598, 450)
        Me.panStep5.TabIndex = 4
        Me.panStep5.Visible = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(20, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(560, 36)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "설치에 필요한 정보를 지정합니다."
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(20, 70)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(560, 60)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "다음 페이지에서 설치할 구성 요소와 기능을 선택하십시오."
        '
        'panStep6
        '
        Me.panStep6.Controls.Add(Me.Label11)
        Me.panStep6.Controls.Add(Me.Label12)
        Me.panStep6.Controls.Add(Me.clstStep6)
        Me.panStep6.Controls.Add(Me.Label28)
        Me.panStep6.Controls.Add(Me.lblStep6)
        Me.panStep6.Controls.Add(Me.Label29)
        Me.panStep6.Controls.Add(Me.Label30)
        Me.panStep6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep6.Location = New System.Drawing.Point(0, 0)
        Me.panStep6.Name = "panStep6"
        Me.panStep6.Size = New System.Drawing.Size(598, 450)
        Me.panStep6.TabIndex = 5
        Me.panStep6.Visible = False
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(20, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(560, 30)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "설치할 구성 요소를 선택하십시오."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 55)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(83, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "구성 요소(&C):"
        '
        'clstStep6
        '
        Me.clstStep6.CheckOnClick = True
        Me.clstStep6.FormattingEnabled = True
        Me.clstStep6.Location = New System.Drawing.Point(20, 75)
        Me.clstStep6.Name = "clstStep6"
        Me.clstStep6.Size = New System.Drawing.Size(300, 260)
        Me.clstStep6.TabIndex = 2
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(340, 75)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 12)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "설명:"
        '
        'lblStep6
        '
        Me.lblStep6.Location = New System.Drawing.Point(340, 95)
        Me.lblStep6.Name = "lblStep6"
        Me.lblStep6.Size = New System.Drawing.Size(240, 120)
        Me.lblStep6.TabIndex = 4
        Me.lblStep6.Text = "선택한 구성 요소를 프로그램과 함께 설치합니다."
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(20, 350)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(258, 12)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 375)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(203, 12)
        Me.Label30.TabIndex = 6
        Me.Label30.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep7
        '
        Me.panStep7.Controls.Add(Me.Label13)
        Me.panStep7.Controls.Add(Me.Label14)
        Me.panStep7.Controls.Add(Me.tvStep7)
        Me.panStep7.Controls.Add(Me.Label31)
        Me.panStep7.Controls.Add(Me.lblStep7)
        Me.panStep7.Controls.Add(Me.Label32)
        Me.panStep7.Controls.Add(Me.Label33)
        Me.panStep7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep7.Location = New System.Drawing.Point(0, 0)
        Me.panStep7.Name = "panStep7"
        Me.panStep7.Size = New System.Drawing.Size(598, 450)
        Me.panStep7.TabIndex = 6
        Me.panStep7.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(20, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(560, 30)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "설치할 기능을 선택하십시오."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 55)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 12)
        Me.Label14.TabIndex = 1
        Me.Label14.Text = "기능(&F):"
        '
        'tvStep7
        '
        Me.tvStep7.CheckBoxes = True
        Me.tvStep7.Location = New System.Drawing.Point(20, 75)
        Me.tvStep7.Name = "tvStep7"
        Me.tvStep7.Size = New System.Drawing.Size(300, 260)
        Me.tvStep7.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(340, 75)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(31, 12)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "설명:"
        '
        'lblStep7
        '
        Me.lblStep7.Location = New System.Drawing.Point(340, 95)
        Me.lblStep7.Name = "lblStep7"
        Me.lblStep7.Size = New System.Drawing.Size(240, 120)
        Me.lblStep7.TabIndex = 4
        Me.lblStep7.Text = "선택한 기능을 프로그램과 함께 설치합니다."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(20, 350)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(258, 12)
        Me.Label32.TabIndex = 5
        Me.Label32.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(20, 375)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(203, 12)
        Me.Label33.TabIndex = 6
        Me.Label33.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep8
        '
        Me.panStep8.Controls.Add(Me.Label25)
        Me.panStep8.Controls.Add(Me.Label44)
        Me.panStep8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep8.Location = New System.Drawing.Point(0, 0)
        Me.panStep8.Name = "panStep8"
        Me.panStep8.Size = New System.Drawing.Size(598, 450)
        Me.panStep8.TabIndex = 7
        Me.panStep8.Visible = False
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(20, 20)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(560, 36)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "선택한 프로그램은 네트워크의 다른 컴퓨터에 서비스를 제공합니다."
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(20, 70)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(560, 60)
        Me.Label44.TabIndex = 1
        Me.Label44.Text = "다음 페이지에서 서비스가 사용할 네트워크 연결을 확인하십시오."
        '
        'panStep9
        '
        Me.panStep9.Controls.Add(Me.Label45)
        Me.panStep9.Controls.Add(Me.Label46)
        Me.panStep9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep9.Location = New System.Drawing.Point(0, 0)
        Me.panStep9.Name = "panStep9"
        Me.panStep9.Size = New System.Drawing.Size(598, 450)
        Me.panStep9.TabIndex = 8
        Me.panStep9.Visible = False
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(20, 20)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(560, 36)
        Me.Label45.TabIndex = 0
        Me.Label45.Text = "서비스를 설치하기 전에 다음 사항을 확인하십시오."
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(20, 70)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(560, 60)
        Me.Label46.TabIndex = 1
        Me.Label46.Text = "· 이 서버에는 고정 IP 주소가 하나 이상 있어야 합니다."
        '
        'panStep10
        '
        Me.panStep10.Controls.Add(Me.Label15)
        Me.panStep10.Controls.Add(Me.Label16)
        Me.panStep10.Controls.Add(Me.lvStep10)
        Me.panStep10.Controls.Add(Me.Label17)
        Me.panStep10.Controls.Add(Me.Label18)
        Me.panStep10.Controls.Add(Me.Label19)
        Me.panStep10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep10.Location = New System.Drawing.Point(0, 0)
        Me.panStep10.Name = "panStep10"
        Me.panStep10.Size = New System.Drawing.Size(598, 450)
        Me.panStep10.TabIndex = 9
        Me.panStep10.Visible = False
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(20, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(560, 30)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "서비스가 사용할 네트워크 연결을 확인하십시오."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 12)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "네트워크 연결(&N):"
        '
        'lvStep10
        '
        Me.lvStep10.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
        Me.lvStep10.FullRowSelect = True
        Me.lvStep10.Location = New System.Drawing.Point(20, 75)
        Me.lvStep10.Name = "lvStep10"
        Me.lvStep10.Size = New System.Drawing.Size(300, 260)
        Me.lvStep10.TabIndex = 2
        Me.lvStep10.UseCompatibleStateImageBehavior = False
        Me.lvStep10.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "이름"
        Me.ColumnHeader1.Width = 150
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "IP 주소"
        Me.ColumnHeader2.Width = 120
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(340, 75)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 12)
        Me.Label17.TabIndex = 3
        Me.Label17.Text = "설명:"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(340, 95)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(240, 120)
        Me.Label18.TabIndex = 4
        Me.Label18.Text = "고정 IP 주소가 있는 이 서버의 네트워크 연결입니다."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 350)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(203, 12)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep11
        '
        Me.panStep11.Controls.Add(Me.Label23)
        Me.panStep11.Controls.Add(Me.Label24)
        Me.panStep11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep11.Location = New System.Drawing.Point(0, 0)
        Me.panStep11.Name = "panStep11"
        Me.panStep11.Size = New System.Drawing.Size(598, 450)
        Me.panStep11.TabIndex = 10
        Me.panStep11.Visible = False
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(20, 20)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(560, 36)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "설치할 프로그램의 옵션을 지정합니다."
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(20, 70)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(560, 60)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "다음 페이지에서 사용할 옵션을 선택하십시오."
        '
        'panStep12
        '
        Me.panStep12.Controls.Add(Me.Label20)
        Me.panStep12.Controls.Add(Me.Label21)
        Me.panStep12.Controls.Add(Me.clstStep12)
        Me.panStep12.Controls.Add(Me.Label26)
        Me.panStep12.Controls.Add(Me.lblStep12)
        Me.panStep12.Controls.Add(Me.Label27)
        Me.panStep12.Controls.Add(Me.Label22)
        Me.panStep12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep12.Location = New System.Drawing.Point(0, 0)
        Me.panStep12.Name = "panStep12"
        Me.panStep12.Size = New System.Drawing.Size(598, 450)
        Me.panStep12.TabIndex = 11
        Me.panStep12.Visible = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(20, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(560, 30)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "사용할 옵션을 선택하십시오."
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 55)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 12)
        Me.Label21.TabIndex = 1
        Me.Label21.Text = "옵션(&O):"
        '
        'clstStep12
        '
        Me.clstStep12.CheckOnClick = True
        Me.clstStep12.FormattingEnabled = True
        Me.clstStep12.Location = New System.Drawing.Point(20, 75)
        Me.clstStep12.Name = "clstStep12"
        Me.clstStep12.Size = New System.Drawing.Size(300, 260)
        Me.clstStep12.TabIndex = 2
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(340, 75)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(31, 12)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "설명:"
        '
        'lblStep12
        '
        Me.lblStep12.Location = New System.Drawing.Point(340, 95)
        Me.lblStep12.Name = "lblStep12"
        Me.lblStep12.Size = New System.Drawing.Size(240, 120)
        Me.lblStep12.TabIndex = 4
        Me.lblStep12.Text = "선택한 옵션을 설치한 프로그램에 적용합니다."
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(20, 350)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(258, 12)
        Me.Label27.TabIndex = 5
        Me.Label27.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 375)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(203, 12)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep13
        '
        Me.panStep13.Controls.Add(Me.Label34)
        Me.panStep13.Controls.Add(Me.Label35)
        Me.panStep13.Controls.Add(Me.tvStep13)
        Me.panStep13.Controls.Add(Me.Label36)
        Me.panStep13.Controls.Add(Me.lblStep13)
        Me.panStep13.Controls.Add(Me.Label37)
        Me.panStep13.Controls.Add(Me.Label38)
        Me.panStep13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep13.Location = New System.Drawing.Point(0, 0)
        Me.panStep13.Name = "panStep13"
        Me.panStep13.Size = New System.Drawing.Size(598, 450)
        Me.panStep13.TabIndex = 12
        Me.panStep13.Visible = False
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(20, 20)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(560, 30)
        Me.Label34.TabIndex = 0
        Me.Label34.Text = "설치할 역할 서비스를 선택하십시오."
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(20, 55)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(95, 12)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "역할 서비스(&R):"
        '
        'tvStep13
        '
        Me.tvStep13.CheckBoxes = True
        Me.tvStep13.Location = New System.Drawing.Point(20, 75)
        Me.tvStep13.Name = "tvStep13"
        Me.tvStep13.Size = New System.Drawing.Size(300, 260)
        Me.tvStep13.TabIndex = 2
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(340, 75)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(31, 12)
        Me.Label36.TabIndex = 3
        Me.Label36.Text = "설명:"
        '
        'lblStep13
        '
        Me.lblStep13.Location = New System.Drawing.Point(340, 95)
        Me.lblStep13.Name = "lblStep13"
        Me.lblStep13.Size = New System.Drawing.Size(240, 120)
        Me.lblStep13.TabIndex = 4
        Me.lblStep13.Text = "선택한 역할 서비스를 프로그램과 함께 설치합니다."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(20, 350)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(258, 12)
        Me.Label37.TabIndex = 5
        Me.Label37.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(20, 375)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(203, 12)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep14
        '
        Me.panStep14.Controls.Add(Me.Label39)
        Me.panStep14.Controls.Add(Me.Label40)
        Me.panStep14.Controls.Add(Me.tvStep14)
        Me.panStep14.Controls.Add(Me.Label41)
        Me.panStep14.Controls.Add(Me.lblStep14)
        Me.panStep14.Controls.Add(Me.Label42)
        Me.panStep14.Controls.Add(Me.Label43)
        Me.panStep14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep14.Location = New System.Drawing.Point(0, 0)
        Me.panStep14.Name = "panStep14"
        Me.panStep14.Size = New System.Drawing.Size(598, 450)
        Me.panStep14.TabIndex = 13
        Me.panStep14.Visible = False
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(20, 20)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(560, 30)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "설치할 관리 도구를 선택하십시오."
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(20, 55)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(83, 12)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "관리 도구(&T):"
        '
        'tvStep14
        '
        Me.tvStep14.CheckBoxes = True
        Me.tvStep14.Location = New System.Drawing.Point(20, 75)
        Me.tvStep14.Name = "tvStep14"
        Me.tvStep14.Size = New System.Drawing.Size(300, 260)
        Me.tvStep14.TabIndex = 2
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(340, 75)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 12)
        Me.Label41.TabIndex = 3
        Me.Label41.Text = "설명:"
        '
        'lblStep14
        '
        Me.lblStep14.Location = New System.Drawing.Point(340, 95)
        Me.lblStep14.Name = "lblStep14"
        Me.lblStep14.Size = New System.Drawing.Size(240, 120)
        Me.lblStep14.TabIndex = 4
        Me.lblStep14.Text = "선택한 관리 도구를 이 서버에 설치합니다."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(20, 350)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(258, 12)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(20, 375)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(203, 12)
        Me.Label43.TabIndex = 6
        Me.Label43.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep15
        '
        Me.panStep15.Controls.Add(Me.Label48)
        Me.panStep15.Controls.Add(Me.Label49)
        Me.panStep15.Controls.Add(Me.tvStep15)
        Me.panStep15.Controls.Add(Me.Label50)
        Me.panStep15.Controls.Add(Me.lblStep15)
        Me.panStep15.Controls.Add(Me.Label51)
        Me.panStep15.Controls.Add(Me.Label52)
        Me.panStep15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep15.Location = New System.Drawing.Point(0, 0)
        Me.panStep15.Name = "panStep15"
        Me.panStep15.Size = New System.Drawing.Size(598, 450)
        Me.panStep15.TabIndex = 14
        Me.panStep15.Visible = False
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(20, 20)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(560, 30)
        Me.Label48.TabIndex = 0
        Me.Label48.Text = "사용할 보안 기능을 선택하십시오."
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(20, 55)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(52, 12)
        Me.Label49.TabIndex = 1
        Me.Label49.Text = "보안(&S):"
        '
        'tvStep15
        '
        Me.tvStep15.CheckBoxes = True
        Me.tvStep15.Location = New System.Drawing.Point(20, 75)
        Me.tvStep15.Name = "tvStep15"
        Me.tvStep15.Size = New System.Drawing.Size(300, 260)
        Me.tvStep15.TabIndex = 2
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(340, 75)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(31, 12)
        Me.Label50.TabIndex = 3
        Me.Label50.Text = "설명:"
        '
        'lblStep15
        '
        Me.lblStep15.Location = New System.Drawing.Point(340, 95)
        Me.lblStep15.Name = "lblStep15"
        Me.lblStep15.Size = New System.Drawing.Size(240, 120)
        Me.lblStep15.TabIndex = 4
        Me.lblStep15.Text = "선택한 보안 기능을 설치한 프로그램에 적용합니다."
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(20, 350)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(258, 12)
        Me.Label51.TabIndex = 5
        Me.Label51.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(20, 375)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(203, 12)
        Me.Label52.TabIndex = 6
        Me.Label52.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep16
        '
        Me.panStep16.Controls.Add(Me.Label47)
        Me.panStep16.Controls.Add(Me.Label53)
        Me.panStep16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep16.Location = New System.Drawing.Point(0, 0)
        Me.panStep16.Name = "panStep16"
        Me.panStep16.Size = New System.Drawing.Size(598, 450)
        Me.panStep16.TabIndex = 15
        Me.panStep16.Visible = False
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(20, 20)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(560, 36)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "추가로 설치할 기능과 서비스를 선택할 수 있습니다."
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(20, 70)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(560, 60)
        Me.Label53.TabIndex = 1
        Me.Label53.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep17
        '
        Me.panStep17.Controls.Add(Me.Label55)
        Me.panStep17.Controls.Add(Me.Label56)
        Me.panStep17.Controls.Add(Me.clstStep17)
        Me.panStep17.Controls.Add(Me.Label57)
        Me.panStep17.Controls.Add(Me.lblStep17)
        Me.panStep17.Controls.Add(Me.Label58)
        Me.panStep17.Controls.Add(Me.Label59)
        Me.panStep17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep17.Location = New System.Drawing.Point(0, 0)
        Me.panStep17.Name = "panStep17"
        Me.panStep17.Size = New System.Drawing.Size(598, 450)
        Me.panStep17.TabIndex = 16
        Me.panStep17.Visible = False
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(20, 20)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(560, 30)
        Me.Label55.TabIndex = 0
        Me.Label55.Text = "추가로 설치할 기능을 선택하십시오."
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(20, 55)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(83, 12)
        Me.Label56.TabIndex = 1
        Me.Label56.Text = "추가 기능(&A):"
        '
        'clstStep17
        '
        Me.clstStep17.CheckOnClick = True
        Me.clstStep17.FormattingEnabled = True
        Me.clstStep17.Location = New System.Drawing.Point(20, 75)
        Me.clstStep17.Name = "clstStep17"
        Me.clstStep17.Size = New System.Drawing.Size(300, 260)
        Me.clstStep17.TabIndex = 2
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(340, 75)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(31, 12)
        Me.Label57.TabIndex = 3
        Me.Label57.Text = "설명:"
        '
        'lblStep17
        '
        Me.lblStep17.Location = New System.Drawing.Point(340, 95)
        Me.lblStep17.Name = "lblStep17"
        Me.lblStep17.Size = New System.Drawing.Size(240, 120)
        Me.lblStep17.TabIndex = 4
        Me.lblStep17.Text = "선택한 기능을 프로그램과 함께 설치합니다."
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(20, 350)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(258, 12)
        Me.Label58.TabIndex = 5
        Me.Label58.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(20, 375)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(203, 12)
        Me.Label59.TabIndex = 6
        Me.Label59.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep18
        '
        Me.panStep18.Controls.Add(Me.Label60)
        Me.panStep18.Controls.Add(Me.Label61)
        Me.panStep18.Controls.Add(Me.tvStep18)
        Me.panStep18.Controls.Add(Me.Label62)
        Me.panStep18.Controls.Add(Me.lblStep18)
        Me.panStep18.Controls.Add(Me.Label63)
        Me.panStep18.Controls.Add(Me.Label64)
        Me.panStep18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep18.Location = New System.Drawing.Point(0, 0)
        Me.panStep18.Name = "panStep18"
        Me.panStep18.Size = New System.Drawing.Size(598, 450)
        Me.panStep18.TabIndex = 17
        Me.panStep18.Visible = False
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(20, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(560, 30)
        Me.Label60.TabIndex = 0
        Me.Label60.Text = "추가로 설치할 서비스를 선택하십시오."
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(20, 55)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(95, 12)
        Me.Label61.TabIndex = 1
        Me.Label61.Text = "추가 서비스(&V):"
        '
        'tvStep18
        '
        Me.tvStep18.CheckBoxes = True
        Me.tvStep18.Location = New System.Drawing.Point(20, 75)
        Me.tvStep18.Name = "tvStep18"
        Me.tvStep18.Size = New System.Drawing.Size(300, 260)
        Me.tvStep18.TabIndex = 2
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(340, 75)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(31, 12)
        Me.Label62.TabIndex = 3
        Me.Label62.Text = "설명:"
        '
        'lblStep18
        '
        Me.lblStep18.Location = New System.Drawing.Point(340, 95)
        Me.lblStep18.Name = "lblStep18"
        Me.lblStep18.Size = New System.Drawing.Size(240, 120)
        Me.lblStep18.TabIndex = 4
        Me.lblStep18.Text = "선택한 서비스를 프로그램과 함께 설치합니다."
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(20, 350)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(258, 12)
        Me.Label63.TabIndex = 5
        Me.Label63.Text = "항목을 선택하지 않아도 계속할 수 있습니다."
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(20, 375)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(203, 12)
        Me.Label64.TabIndex = 6
        Me.Label64.Text = "계속하려면 [다음]을 클릭하십시오."
        '
        'panStep19
        '
        Me.panStep19.Controls.Add(Me.Label54)
        Me.panStep19.Controls.Add(Me.Label67)
        Me.panStep19.Controls.Add(Me.lvStep19)
        Me.panStep19.Controls.Add(Me.btnStep19Add)
        Me.panStep19.Controls.Add(Me.btnStep19Del)
        Me.panStep19.Controls.Add(Me.Label68)
        Me.panStep19.Controls.Add(Me.Label69)
        Me.panStep19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep19.Location = New System.Drawing.Point(0, 0)
        Me.panStep19.Name = "panStep19"
        Me.panStep19.Size = New System.Drawing.Size(598, 450)
        Me.panStep19.TabIndex = 18
        Me.panStep19.Visible = False
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(20, 20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(560, 30)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "프로그램을 함께 설치할 컴퓨터를 지정하십시오."
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(20, 55)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(64, 12)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "컴퓨터(&M):"
        '
        'lvStep19
        '
        Me.lvStep19.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader3})
        Me.lvStep19.FullRowSelect = True
        Me.lvStep19.HideSelection = False
        Me.lvStep19.Location = New System.Drawing.Point(20, 75)
        Me.lvStep19.MultiSelect = False
        Me.lvStep19.Name = "lvStep19"
        Me.lvStep19.Size = New System.Drawing.Size(300, 260)
        Me.lvStep19.TabIndex = 2
        Me.lvStep19.UseCompatibleStateImageBehavior = False
        Me.lvStep19.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "컴퓨터 이름"
        Me.ColumnHeader3.Width = 270
        '
        'btnStep19Add
        '
        Me.btnStep19Add.Location = New System.Drawing.Point(340, 75)
        Me.btnStep19Add.Name = "btnStep19Add"
        Me.btnStep19Add.Size = New System.Drawing.Size(90, 23)
        Me.btnStep19Add.TabIndex = 3
        Me.btnStep19Add.Text = "추가(&A)..."
        Me.btnStep19Add.UseVisualStyleBackColor = True
        '
        'btnStep19Del
        '
        Me.btnStep19Del.Location = New System.Drawing.Point(340, 104)
        Me.btnStep19Del.Name = "btnStep19Del"
        Me.btnStep19Del.Size = New System.Drawing.Size(90, 23)
        Me.btnStep19Del.TabIndex = 4
        Me.btnStep19Del.Text = "제거(&R)"
        Me.btnStep19Del.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(20, 350)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(560, 30)
        Me.Label68.TabIndex = 5
        Me.Label68.Text = "[추가]를 클릭하여 컴퓨터 이름을 입력하고, 목록에서 선택한 컴퓨터는 [제거]를 클릭하여 지웁니다."
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(20, 385)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(246, 12)
        Me.Label69.TabIndex = 6
        Me.Label69.Text = "설치를 시작하려면 [마침]을 클릭하십시오."
        '
        'panStep20
        '
        Me.panStep20.Controls.Add(Me.lblStep20Msg)
        Me.panStep20.Controls.Add(Me.lblStep20)
        Me.panStep20.Controls.Add(Me.tvStep20)
        Me.panStep20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panStep20.Location = New System.Drawing.Point(0, 0)
        Me.panStep20.Name = "panStep20"
        Me.panStep20.Size = New System.Drawing.Size(598, 450)
        Me.panStep20.TabIndex = 19
        Me.panStep20.Visible = False
        '
        'lblStep20Msg
        '
        Me.lblStep20Msg.Location = New System.Drawing.Point(20, 20)
        Me.lblStep20Msg.Name = "lblStep20Msg"
        Me.lblStep20Msg.Size = New System.Drawing.Size(560, 30)
        Me.lblStep20Msg.TabIndex = 0
        '
        'lblStep20
        '
        Me.lblStep20.AutoSize = True
        Me.lblStep20.Location = New System.Drawing.Point(20, 55)
        Me.lblStep20.Name = "lblStep20"
        Me.lblStep20.Size = New System.Drawing.Size(83, 12)
        Me.lblStep20.TabIndex = 0
        Me.lblStep20.Text = "설치 결과(&R):"
        '
        'tvStep20
        '
        Me.tvStep20.Location = New System.Drawing.Point(20, 75)
        Me.tvStep20.Name = "tvStep20"
        Me.tvStep20.Size = New System.Drawing.Size(560, 260)
        Me.tvStep20.TabIndex = 1
        '
        'imgList
        '
        Me.imgList.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgList.ImageSize = New System.Drawing.Size(16, 16)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.tpanMain)
        Me.Font = New System.Drawing.Font("굴림", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.Text = "프로그램 설치 마법사"
        Me.tpanMain.ResumeLayout(False)
        Me.panTop.ResumeLayout(False)
        Me.panTop.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpanMiddle.ResumeLayout(False)
        CType(Me.dgLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpanCenter.ResumeLayout(False)
        Me.panCenter.ResumeLayout(False)
        Me.panUnder.ResumeLayout(False)
        Me.panStep1.ResumeLayout(False)
        Me.panStep1.PerformLayout()
        CType(Me.dgStep1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panStep2.ResumeLayout(False)
        Me.panStep2.PerformLayout()
        Me.panStep3.ResumeLayout(False)
        Me.panStep3.PerformLayout()
        Me.panStep4.ResumeLayout(False)
        Me.panStep4.PerformLayout()
        Me.panStep5.ResumeLayout(False)
        Me.panStep5.PerformLayout()
        Me.panStep6.ResumeLayout(False)
        Me.panStep6.PerformLayout()
        Me.panStep7.ResumeLayout(False)
        Me.panStep7.PerformLayout()
        Me.panStep8.ResumeLayout(False)
        Me.panStep8.PerformLayout()
        Me.panStep9.ResumeLayout(False)
        Me.panStep9.PerformLayout()
        Me.panStep10.ResumeLayout(False)
        Me.panStep10.PerformLayout()
        Me.panStep11.ResumeLayout(False)
        Me.panStep11.PerformLayout()
        Me.panStep12.ResumeLayout(False)
        Me.panStep12.PerformLayout()
        Me.panStep13.ResumeLayout(False)
        Me.panStep13.PerformLayout()
        Me.panStep14.ResumeLayout(False)
        Me.panStep14.PerformLayout()
        Me.panStep15.ResumeLayout(False)
        Me.panStep15.PerformLayout()
        Me.panStep16.ResumeLayout(False)
        Me.panStep16.PerformLayout()
        Me.panStep17.ResumeLayout(False)
        Me.panStep17.PerformLayout()
        Me.panStep18.ResumeLayout(False)
        Me.panStep18.PerformLayout()
        Me.panStep19.ResumeLayout(False)
        Me.panStep19.PerformLayout()
        Me.panStep20.ResumeLayout(False)
        Me.panStep20.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


    Friend WithEvents tpanMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panTop As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tpanMiddle As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents dgLeft As System.Windows.Forms.DataGridView
    Friend WithEvents tpanCenter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents panUnder As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents panCenter As System.Windows.Forms.Panel
    Friend WithEvents panStep1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkStep1 As System.Windows.Forms.CheckBox
    Friend WithEvents panStep2 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1Help As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSet As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents panStep3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents panStep6 As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents panStep5 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents panStep4 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents panStep10 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents panStep7 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lvStep10 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents panStep11 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents panStep12 As System.Windows.Forms.Panel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents lblStep12 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents clstStep12 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lblStep6 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents clstStep6 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents lblStep7 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents tvStep7 As System.Windows.Forms.TreeView
    Friend WithEvents panStep13 As System.Windows.Forms.Panel
    Friend WithEvents tvStep13 As System.Windows.Forms.TreeView
    Friend WithEvents lblStep13 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
End Class
