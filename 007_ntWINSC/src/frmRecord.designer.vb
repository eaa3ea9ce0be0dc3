<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecord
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
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"192.168.0.1", "DemoHost", "1F5"}, -1)
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.chkP18 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ipP17 = New iptb.IPTextBox()
        Me.ipP15 = New iptb.IPTextBox()
        Me.chkP16 = New System.Windows.Forms.CheckBox()
        Me.chkP14 = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkP13 = New System.Windows.Forms.CheckBox()
        Me.txtP12 = New System.Windows.Forms.TextBox()
        Me.chkP11 = New System.Windows.Forms.CheckBox()
        Me.tabP2 = New System.Windows.Forms.TabPage()
        Me.tabP3 = New System.Windows.Forms.TabPage()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lvP2 = New System.Windows.Forms.ListView()
        Me.btnP2AllSel = New System.Windows.Forms.Button()
        Me.btnP2AllDel = New System.Windows.Forms.Button()
        Me.btnP2AllLocal = New System.Windows.Forms.Button()
        Me.chkP2 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkP3 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnP3AllDel = New System.Windows.Forms.Button()
        Me.btnP3AllSel = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.btnP3Add = New System.Windows.Forms.Button()
        Me.btnP3Edit = New System.Windows.Forms.Button()
        Me.btnP3Del = New System.Windows.Forms.Button()
        Me.clstP3 = New System.Windows.Forms.CheckedListBox()
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabP2.SuspendLayout()
        Me.tabP3.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Location = New System.Drawing.Point(12, 12)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(486, 356)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.chkP18)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Controls.Add(Me.GroupBox2)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(478, 330)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "레코드 매핑"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'chkP18
        '
        Me.chkP18.AutoSize = True
        Me.chkP18.Location = New System.Drawing.Point(13, 304)
        Me.chkP18.Name = "chkP18"
        Me.chkP18.Size = New System.Drawing.Size(122, 16)
        Me.chkP18.TabIndex = 4
        Me.chkP18.Text = "결과 캐싱 사용(&E)"
        Me.chkP18.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 266)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(456, 35)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "결과 캐싱을 사용하면 후속 쿼리의 속도가 빨라지지만 더 많은 메모리가 사용됩니다."
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(11, 210)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(456, 44)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "WINS 데이터베이스의 레코드를 표시하는 데 시간과 리소스가 많이 소요될 수 있습니다. 특정 이름 접두" & _
            "사 또는 고유한 소유자로 데이터베이스를 필터링하면 응답 시간이 빨라집니다."
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ipP17)
        Me.GroupBox2.Controls.Add(Me.ipP15)
        Me.GroupBox2.Controls.Add(Me.chkP16)
        Me.GroupBox2.Controls.Add(Me.chkP14)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(455, 108)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        '
        'ipP17
        '
        Me.ipP17.Enabled = False
        Me.ipP17.Location = New System.Drawing.Point(161, 78)
        Me.ipP17.Name = "ipP17"
        Me.ipP17.Size = New System.Drawing.Size(128, 18)
        Me.ipP17.TabIndex = 4
        Me.ipP17.ToolTipText = ""
        '
        'ipP15
        '
        Me.ipP15.Enabled = False
        Me.ipP15.Location = New System.Drawing.Point(161, 36)
        Me.ipP15.Name = "ipP15"
        Me.ipP15.Size = New System.Drawing.Size(128, 18)
        Me.ipP15.TabIndex = 3
        Me.ipP15.ToolTipText = ""
        '
        'chkP16
        '
        Me.chkP16.AutoSize = True
        Me.chkP16.Enabled = False
        Me.chkP16.Location = New System.Drawing.Point(50, 60)
        Me.chkP16.Name = "chkP16"
        Me.chkP16.Size = New System.Drawing.Size(281, 16)
        Me.chkP16.TabIndex = 2
        Me.chkP16.Text = "다음 서브넷 마스크를 기반으로 IP 주소 일치(&S)"
        Me.chkP16.UseVisualStyleBackColor = True
        '
        'chkP14
        '
        Me.chkP14.AutoSize = True
        Me.chkP14.Location = New System.Drawing.Point(13, 14)
        Me.chkP14.Name = "chkP14"
        Me.chkP14.Size = New System.Drawing.Size(252, 16)
        Me.chkP14.TabIndex = 0
        Me.chkP14.Text = "다음 IP 주소와 일치하는 레코드 필터링(&I):"
        Me.chkP14.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkP13)
        Me.GroupBox1.Controls.Add(Me.txtP12)
        Me.GroupBox1.Controls.Add(Me.chkP11)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(455, 84)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'chkP13
        '
        Me.chkP13.AutoSize = True
        Me.chkP13.Enabled = False
        Me.chkP13.Location = New System.Drawing.Point(50, 63)
        Me.chkP13.Name = "chkP13"
        Me.chkP13.Size = New System.Drawing.Size(125, 16)
        Me.chkP13.TabIndex = 2
        Me.chkP13.Text = "대/소문자 구분(&C)"
        Me.chkP13.UseVisualStyleBackColor = True
        '
        'txtP12
        '
        Me.txtP12.Enabled = False
        Me.txtP12.Location = New System.Drawing.Point(13, 36)
        Me.txtP12.Name = "txtP12"
        Me.txtP12.Size = New System.Drawing.Size(431, 21)
        Me.txtP12.TabIndex = 1
        '
        'chkP11
        '
        Me.chkP11.AutoSize = True
        Me.chkP11.Location = New System.Drawing.Point(13, 14)
        Me.chkP11.Name = "chkP11"
        Me.chkP11.Size = New System.Drawing.Size(271, 16)
        Me.chkP11.TabIndex = 0
        Me.chkP11.Text = "다음 이름 패턴과 일치하는 레코드 필터링(&N):"
        Me.chkP11.UseVisualStyleBackColor = True
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.chkP2)
        Me.tabP2.Controls.Add(Me.Label4)
        Me.tabP2.Controls.Add(Me.Label5)
        Me.tabP2.Controls.Add(Me.btnP2AllLocal)
        Me.tabP2.Controls.Add(Me.btnP2AllDel)
        Me.tabP2.Controls.Add(Me.btnP2AllSel)
        Me.tabP2.Controls.Add(Me.lvP2)
        Me.tabP2.Controls.Add(Me.Label3)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(478, 330)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "레코드 소유자"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.clstP3)
        Me.tabP3.Controls.Add(Me.btnP3Del)
        Me.tabP3.Controls.Add(Me.btnP3Edit)
        Me.tabP3.Controls.Add(Me.btnP3Add)
        Me.tabP3.Controls.Add(Me.chkP3)
        Me.tabP3.Controls.Add(Me.Label6)
        Me.tabP3.Controls.Add(Me.Label7)
        Me.tabP3.Controls.Add(Me.btnP3AllDel)
        Me.tabP3.Controls.Add(Me.btnP3AllSel)
        Me.tabP3.Controls.Add(Me.Label8)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(478, 330)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "레코드 종류"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(403, 374)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(302, 374)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(95, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "지금 찾기(&F)"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(171, 12)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "다음 소유자의 레코드 표시(&H):"
        '
        'lvP2
        '
        Me.lvP2.CheckBoxes = True
        Me.lvP2.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lvP2.Enabled = False
        ListViewItem4.StateImageIndex = 0
        Me.lvP2.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem4})
        Me.lvP2.Location = New System.Drawing.Point(13, 27)
        Me.lvP2.Name = "lvP2"
        Me.lvP2.Size = New System.Drawing.Size(353, 171)
        Me.lvP2.TabIndex = 1
        Me.lvP2.UseCompatibleStateImageBehavior = False
        Me.lvP2.View = System.Windows.Forms.View.Details
        '
        'btnP2AllSel
        '
        Me.btnP2AllSel.Enabled = False
        Me.btnP2AllSel.Location = New System.Drawing.Point(372, 98)
        Me.btnP2AllSel.Name = "btnP2AllSel"
        Me.btnP2AllSel.Size = New System.Drawing.Size(100, 23)
        Me.btnP2AllSel.TabIndex = 4
        Me.btnP2AllSel.Text = "모두 선택(&S)"
        Me.btnP2AllSel.UseVisualStyleBackColor = True
        '
        'btnP2AllDel
        '
        Me.btnP2AllDel.Enabled = False
        Me.btnP2AllDel.Location = New System.Drawing.Point(372, 127)
        Me.btnP2AllDel.Name = "btnP2AllDel"
        Me.btnP2AllDel.Size = New System.Drawing.Size(100, 23)
        Me.btnP2AllDel.TabIndex = 5
        Me.btnP2AllDel.Text = "모두 지우기(&C)"
        Me.btnP2AllDel.UseVisualStyleBackColor = True
        '
        'btnP2AllLocal
        '
        Me.btnP2AllLocal.Enabled = False
        Me.btnP2AllLocal.Location = New System.Drawing.Point(372, 175)
        Me.btnP2AllLocal.Name = "btnP2AllLocal"
        Me.btnP2AllLocal.Size = New System.Drawing.Size(100, 23)
        Me.btnP2AllLocal.TabIndex = 6
        Me.btnP2AllLocal.Text = "로컬 선택(&L)"
        Me.btnP2AllLocal.UseVisualStyleBackColor = True
        '
        'chkP2
        '
        Me.chkP2.AutoSize = True
        Me.chkP2.Location = New System.Drawing.Point(13, 304)
        Me.chkP2.Name = "chkP2"
        Me.chkP2.Size = New System.Drawing.Size(122, 16)
        Me.chkP2.TabIndex = 9
        Me.chkP2.Text = "결과 캐싱 사용(&E)"
        Me.chkP2.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(11, 266)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(456, 35)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "결과 캐싱을 사용하면 후속 쿼리의 속도가 빨라지지만 더 많은 메모리가 사용됩니다."
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(11, 210)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(456, 44)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "WINS 데이터베이스의 레코드를 표시하는 데 시간과 리소스가 많이 소요될 수 있습니다. 특정 이름 접두" & _
            "사 또는 고유한 소유자로 데이터베이스를 필터링하면 응답 시간이 빨라집니다."
        '
        'chkP3
        '
        Me.chkP3.AutoSize = True
        Me.chkP3.Location = New System.Drawing.Point(13, 303)
        Me.chkP3.Name = "chkP3"
        Me.chkP3.Size = New System.Drawing.Size(122, 16)
        Me.chkP3.TabIndex = 17
        Me.chkP3.Text = "결과 캐싱 사용(&E)"
        Me.chkP3.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(11, 265)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(456, 35)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "결과 캐싱을 사용하면 후속 쿼리의 속도가 빨라지지만 더 많은 메모리가 사용됩니다."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(11, 209)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(456, 44)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "WINS 데이터베이스의 레코드를 표시하는 데 시간과 리소스가 많이 소요될 수 있습니다. 특정 이름 접두" & _
            "사 또는 고유한 소유자로 데이터베이스를 필터링하면 응답 시간이 빨라집니다."
        '
        'btnP3AllDel
        '
        Me.btnP3AllDel.Enabled = False
        Me.btnP3AllDel.Location = New System.Drawing.Point(372, 126)
        Me.btnP3AllDel.Name = "btnP3AllDel"
        Me.btnP3AllDel.Size = New System.Drawing.Size(100, 23)
        Me.btnP3AllDel.TabIndex = 13
        Me.btnP3AllDel.Text = "모두 지우기(&C)"
        Me.btnP3AllDel.UseVisualStyleBackColor = True
        '
        'btnP3AllSel
        '
        Me.btnP3AllSel.Enabled = False
        Me.btnP3AllSel.Location = New System.Drawing.Point(372, 97)
        Me.btnP3AllSel.Name = "btnP3AllSel"
        Me.btnP3AllSel.Size = New System.Drawing.Size(100, 23)
        Me.btnP3AllSel.TabIndex = 12
        Me.btnP3AllSel.Text = "모두 선택(&S)"
        Me.btnP3AllSel.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(11, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 12)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "다음 레코드의 종류 표시(&H):"
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "소유자"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "이름"
        Me.ColumnHeader2.Width = 100
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "최고 ID"
        Me.ColumnHeader3.Width = 100
        '
        'btnP3Add
        '
        Me.btnP3Add.Enabled = False
        Me.btnP3Add.Location = New System.Drawing.Point(13, 178)
        Me.btnP3Add.Name = "btnP3Add"
        Me.btnP3Add.Size = New System.Drawing.Size(82, 23)
        Me.btnP3Add.TabIndex = 18
        Me.btnP3Add.Text = "추가(&A)..."
        Me.btnP3Add.UseVisualStyleBackColor = True
        '
        'btnP3Edit
        '
        Me.btnP3Edit.Enabled = False
        Me.btnP3Edit.Location = New System.Drawing.Point(101, 178)
        Me.btnP3Edit.Name = "btnP3Edit"
        Me.btnP3Edit.Size = New System.Drawing.Size(82, 23)
        Me.btnP3Edit.TabIndex = 19
        Me.btnP3Edit.Text = "편집(&T)..."
        Me.btnP3Edit.UseVisualStyleBackColor = True
        '
        'btnP3Del
        '
        Me.btnP3Del.Enabled = False
        Me.btnP3Del.Location = New System.Drawing.Point(189, 178)
        Me.btnP3Del.Name = "btnP3Del"
        Me.btnP3Del.Size = New System.Drawing.Size(82, 23)
        Me.btnP3Del.TabIndex = 20
        Me.btnP3Del.Text = "삭제(&D)..."
        Me.btnP3Del.UseVisualStyleBackColor = True
        '
        'clstP3
        '
        Me.clstP3.Enabled = False
        Me.clstP3.FormattingEnabled = True
        Me.clstP3.Items.AddRange(New Object() {"[00h] 워크스테이션", "[03h] 메신저", "[06h] RAS 서버", "[1Bh] 도메인 마스터 찾아보기", "[1Ch] 도메인 컨트롤러", "[1Eh] 보통 그룹 이름", "[1Fh] NetsDDE", "[20h] 파일 서버", "[BEh] 네트워크 모니터 에이전트", "[BFh] 네트워크 모니터 이름", "기타"})
        Me.clstP3.Location = New System.Drawing.Point(13, 26)
        Me.clstP3.Name = "clstP3"
        Me.clstP3.Size = New System.Drawing.Size(353, 148)
        Me.clstP3.TabIndex = 21
        '
        'frmRecord
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(512, 411)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmRecord"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "레코드 표시"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.tabP3.ResumeLayout(False)
        Me.tabP3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents chkP16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP14 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkP13 As System.Windows.Forms.CheckBox
    Friend WithEvents txtP12 As System.Windows.Forms.TextBox
    Friend WithEvents chkP11 As System.Windows.Forms.CheckBox
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents chkP18 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ipP17 As iptb.IPTextBox
    Friend WithEvents ipP15 As iptb.IPTextBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnP2AllLocal As System.Windows.Forms.Button
    Friend WithEvents btnP2AllDel As System.Windows.Forms.Button
    Friend WithEvents btnP2AllSel As System.Windows.Forms.Button
    Friend WithEvents lvP2 As System.Windows.Forms.ListView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkP2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents chkP3 As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnP3AllDel As System.Windows.Forms.Button
    Friend WithEvents btnP3AllSel As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnP3Del As System.Windows.Forms.Button
    Friend WithEvents btnP3Edit As System.Windows.Forms.Button
    Friend WithEvents btnP3Add As System.Windows.Forms.Button
    Friend WithEvents clstP3 As System.Windows.Forms.CheckedListBox
End Class
