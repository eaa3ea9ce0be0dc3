<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProp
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"모든 권한", "", ""}, -1)
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"수정", "V", ""}, -1)
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"읽기 및 실행", "V", ""}, -1)
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"폴더 내용 보기", "V", ""}, -1)
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"읽기", "V", ""}, -1)
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"쓰기", "V", ""}, -1)
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"특정 권한", "", ""}, -1)
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Authenticated Users", 1)
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("SYSTEM", 1)
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Administrators (FILEHOST\Administrators)", 1)
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("Users (FILEHOST\Users)", 1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProp))
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.btnP1Value = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.nupdownP1B = New System.Windows.Forms.NumericUpDown
        Me.rdoP1B = New System.Windows.Forms.RadioButton
        Me.rdoP1A = New System.Windows.Forms.RadioButton
        Me.txtP1Help = New System.Windows.Forms.TextBox
        Me.txtP1Dir = New System.Windows.Forms.TextBox
        Me.txtP1Name = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.btnStep5Eject = New System.Windows.Forms.Button
        Me.btnStep5Add = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.dgStep5 = New System.Windows.Forms.DataGridView
        Me.step5col1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.step5col2 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.step5col3 = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblStep5Order = New System.Windows.Forms.Label
        Me.lvStep51 = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.tabP3 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnStep2High = New System.Windows.Forms.Button
        Me.btnStep2Edit = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.lblStep2Order = New System.Windows.Forms.Label
        Me.lvStep22 = New System.Windows.Forms.ListView
        Me.Step2col1 = New System.Windows.Forms.ColumnHeader
        Me.Step2col2 = New System.Windows.Forms.ColumnHeader
        Me.Step2col3 = New System.Windows.Forms.ColumnHeader
        Me.lvStep21 = New System.Windows.Forms.ListView
        Me.Step3col0 = New System.Windows.Forms.ColumnHeader
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.nupdownP1B, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP2.SuspendLayout()
        CType(Me.dgStep5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Location = New System.Drawing.Point(13, 13)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(450, 369)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.btnP1Value)
        Me.tabP1.Controls.Add(Me.Label4)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Controls.Add(Me.txtP1Help)
        Me.tabP1.Controls.Add(Me.txtP1Dir)
        Me.tabP1.Controls.Add(Me.txtP1Name)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(442, 343)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'btnP1Value
        '
        Me.btnP1Value.Location = New System.Drawing.Point(296, 199)
        Me.btnP1Value.Name = "btnP1Value"
        Me.btnP1Value.Size = New System.Drawing.Size(131, 23)
        Me.btnP1Value.TabIndex = 8
        Me.btnP1Value.Text = "오프라인 설정(&O)..."
        Me.btnP1Value.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(13, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(277, 34)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "오프라인 상태에서 사용자가 콘텐츠를 사용하는 방법을 수정하려면 [오프라인 설정]을 클릭하십시오."
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.nupdownP1B)
        Me.GroupBox1.Controls.Add(Me.rdoP1B)
        Me.GroupBox1.Controls.Add(Me.rdoP1A)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 107)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(412, 78)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "사용자 제한"
        '
        'nupdownP1B
        '
        Me.nupdownP1B.Location = New System.Drawing.Point(208, 46)
        Me.nupdownP1B.Name = "nupdownP1B"
        Me.nupdownP1B.Size = New System.Drawing.Size(83, 21)
        Me.nupdownP1B.TabIndex = 2
        '
        'rdoP1B
        '
        Me.rdoP1B.AutoSize = True
        Me.rdoP1B.Location = New System.Drawing.Point(16, 46)
        Me.rdoP1B.Name = "rdoP1B"
        Me.rdoP1B.Size = New System.Drawing.Size(163, 16)
        Me.rdoP1B.TabIndex = 1
        Me.rdoP1B.TabStop = True
        Me.rdoP1B.Text = "다음 수의 사용자 허용(&W)"
        Me.rdoP1B.UseVisualStyleBackColor = True
        '
        'rdoP1A
        '
        Me.rdoP1A.AutoSize = True
        Me.rdoP1A.Location = New System.Drawing.Point(16, 23)
        Me.rdoP1A.Name = "rdoP1A"
        Me.rdoP1A.Size = New System.Drawing.Size(108, 16)
        Me.rdoP1A.TabIndex = 0
        Me.rdoP1A.TabStop = True
        Me.rdoP1A.Text = "최대한 허용(&M)"
        Me.rdoP1A.UseVisualStyleBackColor = True
        '
        'txtP1Help
        '
        Me.txtP1Help.Location = New System.Drawing.Point(124, 67)
        Me.txtP1Help.Name = "txtP1Help"
        Me.txtP1Help.Size = New System.Drawing.Size(303, 21)
        Me.txtP1Help.TabIndex = 5
        '
        'txtP1Dir
        '
        Me.txtP1Dir.Location = New System.Drawing.Point(124, 40)
        Me.txtP1Dir.Name = "txtP1Dir"
        Me.txtP1Dir.ReadOnly = True
        Me.txtP1Dir.Size = New System.Drawing.Size(303, 21)
        Me.txtP1Dir.TabIndex = 4
        '
        'txtP1Name
        '
        Me.txtP1Name.Location = New System.Drawing.Point(124, 14)
        Me.txtP1Name.Name = "txtP1Name"
        Me.txtP1Name.ReadOnly = True
        Me.txtP1Name.Size = New System.Drawing.Size(303, 21)
        Me.txtP1Name.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "설명(&D):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 43)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "폴더 경로(&P):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "공유 이름(&N):"
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.btnStep5Eject)
        Me.tabP2.Controls.Add(Me.btnStep5Add)
        Me.tabP2.Controls.Add(Me.Label11)
        Me.tabP2.Controls.Add(Me.dgStep5)
        Me.tabP2.Controls.Add(Me.Label8)
        Me.tabP2.Controls.Add(Me.lblStep5Order)
        Me.tabP2.Controls.Add(Me.lvStep51)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(442, 343)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "공유 사용 권한"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'btnStep5Eject
        '
        Me.btnStep5Eject.Enabled = False
        Me.btnStep5Eject.Location = New System.Drawing.Point(351, 132)
        Me.btnStep5Eject.Name = "btnStep5Eject"
        Me.btnStep5Eject.Size = New System.Drawing.Size(75, 23)
        Me.btnStep5Eject.TabIndex = 80
        Me.btnStep5Eject.Text = "제거(&R)"
        Me.btnStep5Eject.UseVisualStyleBackColor = True
        '
        'btnStep5Add
        '
        Me.btnStep5Add.Enabled = False
        Me.btnStep5Add.Location = New System.Drawing.Point(270, 132)
        Me.btnStep5Add.Name = "btnStep5Add"
        Me.btnStep5Add.Size = New System.Drawing.Size(75, 23)
        Me.btnStep5Add.TabIndex = 79
        Me.btnStep5Add.Text = "추가(&D)..."
        Me.btnStep5Add.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(304, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 17)
        Me.Label11.TabIndex = 78
        Me.Label11.Text = "허용        거부"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dgStep5
        '
        Me.dgStep5.AllowUserToAddRows = False
        Me.dgStep5.AllowUserToDeleteRows = False
        Me.dgStep5.AllowUserToResizeColumns = False
        Me.dgStep5.AllowUserToResizeRows = False
        Me.dgStep5.BackgroundColor = System.Drawing.Color.White
        Me.dgStep5.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgStep5.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgStep5.ColumnHeadersVisible = False
        Me.dgStep5.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.step5col1, Me.step5col2, Me.step5col3})
        Me.dgStep5.Location = New System.Drawing.Point(15, 180)
        Me.dgStep5.MultiSelect = False
        Me.dgStep5.Name = "dgStep5"
        Me.dgStep5.RowHeadersVisible = False
        Me.dgStep5.RowTemplate.Height = 23
        Me.dgStep5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgStep5.Size = New System.Drawing.Size(411, 118)
        Me.dgStep5.TabIndex = 76
        '
        'step5col1
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.step5col1.DefaultCellStyle = DataGridViewCellStyle1
        Me.step5col1.FillWeight = 220.0!
        Me.step5col1.Frozen = True
        Me.step5col1.HeaderText = ""
        Me.step5col1.Name = "step5col1"
        Me.step5col1.ReadOnly = True
        Me.step5col1.Width = 260
        '
        'step5col2
        '
        Me.step5col2.FillWeight = 60.0!
        Me.step5col2.Frozen = True
        Me.step5col2.HeaderText = ""
        Me.step5col2.Name = "step5col2"
        Me.step5col2.Width = 60
        '
        'step5col3
        '
        Me.step5col3.FillWeight = 60.0!
        Me.step5col3.Frozen = True
        Me.step5col3.HeaderText = ""
        Me.step5col3.Name = "step5col3"
        Me.step5col3.Width = 60
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(148, 12)
        Me.Label8.TabIndex = 77
        Me.Label8.Text = "그룹 또는 사용자 이름(&G):"
        '
        'lblStep5Order
        '
        Me.lblStep5Order.Location = New System.Drawing.Point(11, 160)
        Me.lblStep5Order.Name = "lblStep5Order"
        Me.lblStep5Order.Size = New System.Drawing.Size(250, 17)
        Me.lblStep5Order.TabIndex = 75
        Me.lblStep5Order.Text = "폴더"
        Me.lblStep5Order.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvStep51
        '
        Me.lvStep51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvStep51.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4})
        Me.lvStep51.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvStep51.Location = New System.Drawing.Point(15, 37)
        Me.lvStep51.MultiSelect = False
        Me.lvStep51.Name = "lvStep51"
        Me.lvStep51.Size = New System.Drawing.Size(411, 89)
        Me.lvStep51.SmallImageList = Me.imgList
        Me.lvStep51.TabIndex = 74
        Me.lvStep51.UseCompatibleStateImageBehavior = False
        Me.lvStep51.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = ""
        Me.ColumnHeader4.Width = 370
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.Label5)
        Me.tabP3.Controls.Add(Me.btnStep2High)
        Me.tabP3.Controls.Add(Me.btnStep2Edit)
        Me.tabP3.Controls.Add(Me.Label10)
        Me.tabP3.Controls.Add(Me.lblStep2Order)
        Me.tabP3.Controls.Add(Me.lvStep22)
        Me.tabP3.Controls.Add(Me.lvStep21)
        Me.tabP3.Controls.Add(Me.Label6)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(442, 343)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "보안"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(304, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 17)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "허용        거부"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStep2High
        '
        Me.btnStep2High.Enabled = False
        Me.btnStep2High.Location = New System.Drawing.Point(351, 293)
        Me.btnStep2High.Name = "btnStep2High"
        Me.btnStep2High.Size = New System.Drawing.Size(75, 23)
        Me.btnStep2High.TabIndex = 74
        Me.btnStep2High.Text = "고급(&V)..."
        Me.btnStep2High.UseVisualStyleBackColor = True
        '
        'btnStep2Edit
        '
        Me.btnStep2Edit.Enabled = False
        Me.btnStep2Edit.Location = New System.Drawing.Point(351, 114)
        Me.btnStep2Edit.Name = "btnStep2Edit"
        Me.btnStep2Edit.Size = New System.Drawing.Size(75, 23)
        Me.btnStep2Edit.TabIndex = 73
        Me.btnStep2Edit.Text = "편집(&E)..."
        Me.btnStep2Edit.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(17, 112)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(229, 26)
        Me.Label10.TabIndex = 72
        Me.Label10.Text = "사용 권한을 변경하려면 [편집]을 클릭하십시오."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStep2Order
        '
        Me.lblStep2Order.Location = New System.Drawing.Point(15, 144)
        Me.lblStep2Order.Name = "lblStep2Order"
        Me.lblStep2Order.Size = New System.Drawing.Size(250, 17)
        Me.lblStep2Order.TabIndex = 71
        Me.lblStep2Order.Text = "Authenticated Users 권한"
        Me.lblStep2Order.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lvStep22
        '
        Me.lvStep22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvStep22.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Step2col1, Me.Step2col2, Me.Step2col3})
        Me.lvStep22.Enabled = False
        Me.lvStep22.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvStep22.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem2, ListViewItem3, ListViewItem4})
        Me.lvStep22.Location = New System.Drawing.Point(14, 164)
        Me.lvStep22.MultiSelect = False
        Me.lvStep22.Name = "lvStep22"
        Me.lvStep22.Size = New System.Drawing.Size(412, 123)
        Me.lvStep22.SmallImageList = Me.imgList
        Me.lvStep22.TabIndex = 70
        Me.lvStep22.UseCompatibleStateImageBehavior = False
        Me.lvStep22.View = System.Windows.Forms.View.Details
        '
        'Step2col1
        '
        Me.Step2col1.Text = ""
        Me.Step2col1.Width = 260
        '
        'Step2col2
        '
        Me.Step2col2.Text = ""
        Me.Step2col2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Step2col3
        '
        Me.Step2col3.Text = ""
        Me.Step2col3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lvStep21
        '
        Me.lvStep21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvStep21.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.Step3col0})
        Me.lvStep21.Enabled = False
        Me.lvStep21.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvStep21.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12})
        Me.lvStep21.Location = New System.Drawing.Point(14, 32)
        Me.lvStep21.MultiSelect = False
        Me.lvStep21.Name = "lvStep21"
        Me.lvStep21.Size = New System.Drawing.Size(412, 76)
        Me.lvStep21.SmallImageList = Me.imgList
        Me.lvStep21.TabIndex = 69
        Me.lvStep21.UseCompatibleStateImageBehavior = False
        Me.lvStep21.View = System.Windows.Forms.View.Details
        '
        'Step3col0
        '
        Me.Step3col0.Text = ""
        Me.Step3col0.Width = 370
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(17, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(148, 12)
        Me.Label6.TabIndex = 68
        Me.Label6.Text = "그룹 또는 사용자 이름(&G):"
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(388, 390)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 71
        Me.btnApply.Text = "적용"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(307, 390)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 70
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(226, 390)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 69
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "user.png")
        Me.imgList.Images.SetKeyName(1, "users.png")
        Me.imgList.Images.SetKeyName(2, "checked.png")
        '
        'frmProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(478, 428)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.nupdownP1B, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        CType(Me.dgStep5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP3.ResumeLayout(False)
        Me.tabP3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents btnP1Value As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents nupdownP1B As System.Windows.Forms.NumericUpDown
    Friend WithEvents rdoP1B As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP1A As System.Windows.Forms.RadioButton
    Friend WithEvents txtP1Help As System.Windows.Forms.TextBox
    Friend WithEvents txtP1Dir As System.Windows.Forms.TextBox
    Friend WithEvents txtP1Name As System.Windows.Forms.TextBox
    Friend WithEvents btnStep5Eject As System.Windows.Forms.Button
    Friend WithEvents btnStep5Add As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents dgStep5 As System.Windows.Forms.DataGridView
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblStep5Order As System.Windows.Forms.Label
    Friend WithEvents lvStep51 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnStep2High As System.Windows.Forms.Button
    Friend WithEvents btnStep2Edit As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblStep2Order As System.Windows.Forms.Label
    Friend WithEvents lvStep22 As System.Windows.Forms.ListView
    Friend WithEvents Step2col1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Step2col2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Step2col3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvStep21 As System.Windows.Forms.ListView
    Friend WithEvents Step3col0 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents step5col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents step5col2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents step5col3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents imgList As System.Windows.Forms.ImageList
End Class
