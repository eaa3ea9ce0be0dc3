<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTab3P1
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnP1Down = New System.Windows.Forms.Button
        Me.btnP1Up = New System.Windows.Forms.Button
        Me.btnP1Prop = New System.Windows.Forms.Button
        Me.btnP1Del = New System.Windows.Forms.Button
        Me.btnP1Add = New System.Windows.Forms.Button
        Me.tvP1 = New System.Windows.Forms.TreeView
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.comP1 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.chkP26 = New System.Windows.Forms.CheckBox
        Me.chkP25 = New System.Windows.Forms.CheckBox
        Me.chkP24 = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rdoP23 = New System.Windows.Forms.RadioButton
        Me.rdoP22 = New System.Windows.Forms.RadioButton
        Me.rdoP21 = New System.Windows.Forms.RadioButton
        Me.tabP3 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnP3Change = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dgP3 = New System.Windows.Forms.DataGridView
        Me.colKey = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colValue = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdoP32 = New System.Windows.Forms.RadioButton
        Me.rdoP31 = New System.Windows.Forms.RadioButton
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabP2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tabP3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.dgP3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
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
        Me.tabMain.Size = New System.Drawing.Size(459, 404)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.GroupBox2)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(451, 378)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnP1Down)
        Me.GroupBox2.Controls.Add(Me.btnP1Up)
        Me.GroupBox2.Controls.Add(Me.btnP1Prop)
        Me.GroupBox2.Controls.Add(Me.btnP1Del)
        Me.GroupBox2.Controls.Add(Me.btnP1Add)
        Me.GroupBox2.Controls.Add(Me.tvP1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 100)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(433, 260)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "설치된 서비스(&I)"
        '
        'btnP1Down
        '
        Me.btnP1Down.Enabled = False
        Me.btnP1Down.Location = New System.Drawing.Point(326, 226)
        Me.btnP1Down.Name = "btnP1Down"
        Me.btnP1Down.Size = New System.Drawing.Size(100, 23)
        Me.btnP1Down.TabIndex = 7
        Me.btnP1Down.Text = "아래로 이동(&O)"
        Me.btnP1Down.UseVisualStyleBackColor = True
        '
        'btnP1Up
        '
        Me.btnP1Up.Enabled = False
        Me.btnP1Up.Location = New System.Drawing.Point(326, 197)
        Me.btnP1Up.Name = "btnP1Up"
        Me.btnP1Up.Size = New System.Drawing.Size(100, 23)
        Me.btnP1Up.TabIndex = 6
        Me.btnP1Up.Text = "위로 이동(&U)"
        Me.btnP1Up.UseVisualStyleBackColor = True
        '
        'btnP1Prop
        '
        Me.btnP1Prop.Enabled = False
        Me.btnP1Prop.Location = New System.Drawing.Point(326, 168)
        Me.btnP1Prop.Name = "btnP1Prop"
        Me.btnP1Prop.Size = New System.Drawing.Size(100, 23)
        Me.btnP1Prop.TabIndex = 5
        Me.btnP1Prop.Text = "속성(&P)..."
        Me.btnP1Prop.UseVisualStyleBackColor = True
        '
        'btnP1Del
        '
        Me.btnP1Del.Enabled = False
        Me.btnP1Del.Location = New System.Drawing.Point(326, 139)
        Me.btnP1Del.Name = "btnP1Del"
        Me.btnP1Del.Size = New System.Drawing.Size(100, 23)
        Me.btnP1Del.TabIndex = 4
        Me.btnP1Del.Text = "제거(&R)..."
        Me.btnP1Del.UseVisualStyleBackColor = True
        '
        'btnP1Add
        '
        Me.btnP1Add.Location = New System.Drawing.Point(326, 110)
        Me.btnP1Add.Name = "btnP1Add"
        Me.btnP1Add.Size = New System.Drawing.Size(100, 23)
        Me.btnP1Add.TabIndex = 3
        Me.btnP1Add.Text = "추가(&D)..."
        Me.btnP1Add.UseVisualStyleBackColor = True
        '
        'tvP1
        '
        Me.tvP1.Location = New System.Drawing.Point(18, 49)
        Me.tvP1.Name = "tvP1"
        Me.tvP1.ShowPlusMinus = False
        Me.tvP1.Size = New System.Drawing.Size(302, 200)
        Me.tvP1.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(411, 28)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "목록에 표시된 각 입력 언어에 사용할 서비스를 선택하십시오. 이 목록을 수정하려면 [추가] 및 [제거] 단추를 사용하십시오." & _
            ""
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.comP1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(433, 83)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "기본 입력 언어(&L)"
        '
        'comP1
        '
        Me.comP1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1.FormattingEnabled = True
        Me.comP1.Items.AddRange(New Object() {"yyyy-MM-dd", "yy-MM-dd", "yy-M-d", "yyyy-M-d"})
        Me.comP1.Location = New System.Drawing.Point(18, 51)
        Me.comP1.Name = "comP1"
        Me.comP1.Size = New System.Drawing.Size(397, 20)
        Me.comP1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(411, 28)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "설치되어 있는 입력 언어 중에서 입력 필드에 사용할 기본 언어를 선택하십시오."
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.chkP26)
        Me.tabP2.Controls.Add(Me.chkP25)
        Me.tabP2.Controls.Add(Me.chkP24)
        Me.tabP2.Controls.Add(Me.GroupBox3)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(451, 378)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "입력 도구 모음"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'chkP26
        '
        Me.chkP26.AutoSize = True
        Me.chkP26.Location = New System.Drawing.Point(17, 183)
        Me.chkP26.Name = "chkP26"
        Me.chkP26.Size = New System.Drawing.Size(242, 16)
        Me.chkP26.TabIndex = 3
        Me.chkP26.Text = "입력 도구 모음에 텍스트 레이블 표시(&E)"
        Me.chkP26.UseVisualStyleBackColor = True
        '
        'chkP25
        '
        Me.chkP25.AutoSize = True
        Me.chkP25.Location = New System.Drawing.Point(17, 156)
        Me.chkP25.Name = "chkP25"
        Me.chkP25.Size = New System.Drawing.Size(293, 16)
        Me.chkP25.TabIndex = 2
        Me.chkP25.Text = "작업 표시줄에 추가 입력 도구 모음 아이콘 표시(&I)"
        Me.chkP25.UseVisualStyleBackColor = True
        '
        'chkP24
        '
        Me.chkP24.AutoSize = True
        Me.chkP24.Location = New System.Drawing.Point(17, 130)
        Me.chkP24.Name = "chkP24"
        Me.chkP24.Size = New System.Drawing.Size(283, 16)
        Me.chkP24.TabIndex = 1
        Me.chkP24.Text = "비활성일 때 입력 도구 모음을 투명하게 표시(&N)"
        Me.chkP24.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rdoP23)
        Me.GroupBox3.Controls.Add(Me.rdoP22)
        Me.GroupBox3.Controls.Add(Me.rdoP21)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(407, 100)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "입력 도구 모음"
        '
        'rdoP23
        '
        Me.rdoP23.AutoSize = True
        Me.rdoP23.Location = New System.Drawing.Point(20, 73)
        Me.rdoP23.Name = "rdoP23"
        Me.rdoP23.Size = New System.Drawing.Size(65, 16)
        Me.rdoP23.TabIndex = 2
        Me.rdoP23.TabStop = True
        Me.rdoP23.Text = "숨김(&H)"
        Me.rdoP23.UseVisualStyleBackColor = True
        '
        'rdoP22
        '
        Me.rdoP22.AutoSize = True
        Me.rdoP22.Location = New System.Drawing.Point(20, 47)
        Me.rdoP22.Name = "rdoP22"
        Me.rdoP22.Size = New System.Drawing.Size(145, 16)
        Me.rdoP22.TabIndex = 1
        Me.rdoP22.TabStop = True
        Me.rdoP22.Text = "작업 표시줄에 고정(&D)"
        Me.rdoP22.UseVisualStyleBackColor = True
        '
        'rdoP21
        '
        Me.rdoP21.AutoSize = True
        Me.rdoP21.Location = New System.Drawing.Point(20, 21)
        Me.rdoP21.Name = "rdoP21"
        Me.rdoP21.Size = New System.Drawing.Size(132, 16)
        Me.rdoP21.TabIndex = 0
        Me.rdoP21.TabStop = True
        Me.rdoP21.Text = "바탕 화면에 표시(&F)"
        Me.rdoP21.UseVisualStyleBackColor = True
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.GroupBox5)
        Me.tabP3.Controls.Add(Me.GroupBox4)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(451, 378)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "고급 키 설정"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.btnP3Change)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.dgP3)
        Me.GroupBox5.Location = New System.Drawing.Point(14, 69)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(423, 273)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "입력 언어의 바로 가기 키"
        '
        'btnP3Change
        '
        Me.btnP3Change.Location = New System.Drawing.Point(254, 239)
        Me.btnP3Change.Name = "btnP3Change"
        Me.btnP3Change.Size = New System.Drawing.Size(154, 23)
        Me.btnP3Change.TabIndex = 3
        Me.btnP3Change.Text = "키 시퀀스 변경(&C)..."
        Me.btnP3Change.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(333, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "키 시퀀스(&K)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "작업"
        '
        'dgP3
        '
        Me.dgP3.AllowUserToAddRows = False
        Me.dgP3.AllowUserToDeleteRows = False
        Me.dgP3.AllowUserToResizeColumns = False
        Me.dgP3.AllowUserToResizeRows = False
        Me.dgP3.BackgroundColor = System.Drawing.Color.White
        Me.dgP3.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgP3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgP3.ColumnHeadersVisible = False
        Me.dgP3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colKey, Me.colValue})
        Me.dgP3.Location = New System.Drawing.Point(16, 36)
        Me.dgP3.Name = "dgP3"
        Me.dgP3.RowHeadersVisible = False
        Me.dgP3.RowTemplate.Height = 23
        Me.dgP3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgP3.Size = New System.Drawing.Size(392, 197)
        Me.dgP3.TabIndex = 0
        '
        'colKey
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.colKey.DefaultCellStyle = DataGridViewCellStyle1
        Me.colKey.FillWeight = 290.0!
        Me.colKey.Frozen = True
        Me.colKey.HeaderText = "키"
        Me.colKey.Name = "colKey"
        Me.colKey.ReadOnly = True
        Me.colKey.Width = 290
        '
        'colValue
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.colValue.DefaultCellStyle = DataGridViewCellStyle2
        Me.colValue.Frozen = True
        Me.colValue.HeaderText = "값"
        Me.colValue.Name = "colValue"
        Me.colValue.ReadOnly = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoP32)
        Me.GroupBox4.Controls.Add(Me.rdoP31)
        Me.GroupBox4.Location = New System.Drawing.Point(14, 15)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(423, 47)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Caps Lock을 끄려면"
        '
        'rdoP32
        '
        Me.rdoP32.AutoSize = True
        Me.rdoP32.Location = New System.Drawing.Point(217, 20)
        Me.rdoP32.Name = "rdoP32"
        Me.rdoP32.Size = New System.Drawing.Size(140, 16)
        Me.rdoP32.TabIndex = 1
        Me.rdoP32.Text = "<Shipt> 키 누르기(&F)"
        Me.rdoP32.UseVisualStyleBackColor = True
        '
        'rdoP31
        '
        Me.rdoP31.AutoSize = True
        Me.rdoP31.Checked = True
        Me.rdoP31.Location = New System.Drawing.Point(16, 20)
        Me.rdoP31.Name = "rdoP31"
        Me.rdoP31.Size = New System.Drawing.Size(173, 16)
        Me.rdoP31.TabIndex = 0
        Me.rdoP31.TabStop = True
        Me.rdoP31.Text = "<Caps Lock> 키 누르기(&L)"
        Me.rdoP31.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(397, 423)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 6
        Me.btnApply.Text = "적용(&A)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(316, 423)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(235, 423)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmTab3P1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 457)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTab3P1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "텍스트 서비스 및 입력 언어"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tabP3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.dgP3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents comP1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tvP1 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnP1Add As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnP1Down As System.Windows.Forms.Button
    Friend WithEvents btnP1Up As System.Windows.Forms.Button
    Friend WithEvents btnP1Prop As System.Windows.Forms.Button
    Friend WithEvents btnP1Del As System.Windows.Forms.Button
    Friend WithEvents chkP24 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoP23 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP22 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP21 As System.Windows.Forms.RadioButton
    Friend WithEvents chkP26 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP25 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents dgP3 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoP32 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP31 As System.Windows.Forms.RadioButton
    Friend WithEvents btnP3Change As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents colKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colValue As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
