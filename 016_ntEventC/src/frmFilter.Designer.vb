<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilter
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
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.btnP1 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtP1H = New System.Windows.Forms.TextBox
        Me.txtP1G = New System.Windows.Forms.TextBox
        Me.txtP1D = New System.Windows.Forms.TextBox
        Me.comP1F = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.comP1E = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.comP1C2 = New System.Windows.Forms.ComboBox
        Me.comP1C1 = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.rdoP1C2 = New System.Windows.Forms.RadioButton
        Me.rdoP1C1 = New System.Windows.Forms.RadioButton
        Me.chkP1B5 = New System.Windows.Forms.CheckBox
        Me.chkP1B4 = New System.Windows.Forms.CheckBox
        Me.chkP1B3 = New System.Windows.Forms.CheckBox
        Me.chkP1B2 = New System.Windows.Forms.CheckBox
        Me.chkP1B1 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.comP1A = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtP2 = New System.Windows.Forms.TextBox
        Me.chkP2 = New System.Windows.Forms.CheckBox
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.tabP2.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Location = New System.Drawing.Point(13, 13)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(529, 446)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.btnP1)
        Me.tabP1.Controls.Add(Me.Label9)
        Me.tabP1.Controls.Add(Me.Label8)
        Me.tabP1.Controls.Add(Me.txtP1H)
        Me.tabP1.Controls.Add(Me.txtP1G)
        Me.tabP1.Controls.Add(Me.txtP1D)
        Me.tabP1.Controls.Add(Me.comP1F)
        Me.tabP1.Controls.Add(Me.Label7)
        Me.tabP1.Controls.Add(Me.comP1E)
        Me.tabP1.Controls.Add(Me.Label6)
        Me.tabP1.Controls.Add(Me.Label5)
        Me.tabP1.Controls.Add(Me.comP1C2)
        Me.tabP1.Controls.Add(Me.comP1C1)
        Me.tabP1.Controls.Add(Me.Label4)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.rdoP1C2)
        Me.tabP1.Controls.Add(Me.rdoP1C1)
        Me.tabP1.Controls.Add(Me.chkP1B5)
        Me.tabP1.Controls.Add(Me.chkP1B4)
        Me.tabP1.Controls.Add(Me.chkP1B3)
        Me.tabP1.Controls.Add(Me.chkP1B2)
        Me.tabP1.Controls.Add(Me.chkP1B1)
        Me.tabP1.Controls.Add(Me.Label2)
        Me.tabP1.Controls.Add(Me.comP1A)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 21)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(521, 421)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "필터"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'btnP1
        '
        Me.btnP1.Enabled = False
        Me.btnP1.Location = New System.Drawing.Point(421, 361)
        Me.btnP1.Name = "btnP1"
        Me.btnP1.Size = New System.Drawing.Size(75, 23)
        Me.btnP1.TabIndex = 25
        Me.btnP1.Text = "지우기(&A)"
        Me.btnP1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(18, 323)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 12)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "컴퓨터(&P):"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 294)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 12)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "사용자(&U):"
        '
        'txtP1H
        '
        Me.txtP1H.Enabled = False
        Me.txtP1H.Location = New System.Drawing.Point(122, 320)
        Me.txtP1H.Name = "txtP1H"
        Me.txtP1H.Size = New System.Drawing.Size(374, 21)
        Me.txtP1H.TabIndex = 22
        Me.txtP1H.Text = "<All Computers>"
        '
        'txtP1G
        '
        Me.txtP1G.Enabled = False
        Me.txtP1G.Location = New System.Drawing.Point(122, 291)
        Me.txtP1G.Name = "txtP1G"
        Me.txtP1G.Size = New System.Drawing.Size(374, 21)
        Me.txtP1G.TabIndex = 21
        Me.txtP1G.Text = "<모든 사용자>"
        '
        'txtP1D
        '
        Me.txtP1D.Enabled = False
        Me.txtP1D.Location = New System.Drawing.Point(122, 206)
        Me.txtP1D.Name = "txtP1D"
        Me.txtP1D.Size = New System.Drawing.Size(374, 21)
        Me.txtP1D.TabIndex = 20
        Me.txtP1D.Text = "<모든 이벤트 ID>"
        '
        'comP1F
        '
        Me.comP1F.Enabled = False
        Me.comP1F.FormattingEnabled = True
        Me.comP1F.Location = New System.Drawing.Point(122, 263)
        Me.comP1F.Name = "comP1F"
        Me.comP1F.Size = New System.Drawing.Size(374, 20)
        Me.comP1F.TabIndex = 19
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(18, 266)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 12)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "키워드(&K):"
        '
        'comP1E
        '
        Me.comP1E.Enabled = False
        Me.comP1E.FormattingEnabled = True
        Me.comP1E.Location = New System.Drawing.Point(122, 235)
        Me.comP1E.Name = "comP1E"
        Me.comP1E.Size = New System.Drawing.Size(374, 20)
        Me.comP1E.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(18, 238)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 12)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "작업 범주(&T):"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(18, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(486, 34)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "이벤트 ID 포함/제외(&N) : ID 번호 및/또는 ID 번위를 쉼표로 구분하여 입력합니다. 기준을 제외하려면 - 기호를 앞에 입력합니다. 예: 1,3,5-99, -76"
        '
        'comP1C2
        '
        Me.comP1C2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1C2.Enabled = False
        Me.comP1C2.FormattingEnabled = True
        Me.comP1C2.Location = New System.Drawing.Point(232, 135)
        Me.comP1C2.Name = "comP1C2"
        Me.comP1C2.Size = New System.Drawing.Size(264, 20)
        Me.comP1C2.TabIndex = 13
        '
        'comP1C1
        '
        Me.comP1C1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1C1.Enabled = False
        Me.comP1C1.FormattingEnabled = True
        Me.comP1C1.Items.AddRange(New Object() {"응용 프로그램", "보안", "Setup", "시스템", "Forwarded Events"})
        Me.comP1C1.Location = New System.Drawing.Point(232, 104)
        Me.comP1C1.Name = "comP1C1"
        Me.comP1C1.Size = New System.Drawing.Size(264, 20)
        Me.comP1C1.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(120, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "이벤트 원본(&V):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(120, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "이벤트 로그(&E):"
        '
        'rdoP1C2
        '
        Me.rdoP1C2.AutoSize = True
        Me.rdoP1C2.Enabled = False
        Me.rdoP1C2.Location = New System.Drawing.Point(20, 136)
        Me.rdoP1C2.Name = "rdoP1C2"
        Me.rdoP1C2.Size = New System.Drawing.Size(77, 16)
        Me.rdoP1C2.TabIndex = 9
        Me.rdoP1C2.Text = "원본별(&S)"
        Me.rdoP1C2.UseVisualStyleBackColor = True
        '
        'rdoP1C1
        '
        Me.rdoP1C1.AutoSize = True
        Me.rdoP1C1.Checked = True
        Me.rdoP1C1.Enabled = False
        Me.rdoP1C1.Location = New System.Drawing.Point(20, 105)
        Me.rdoP1C1.Name = "rdoP1C1"
        Me.rdoP1C1.Size = New System.Drawing.Size(78, 16)
        Me.rdoP1C1.TabIndex = 8
        Me.rdoP1C1.TabStop = True
        Me.rdoP1C1.Text = "로그별(&O)"
        Me.rdoP1C1.UseVisualStyleBackColor = True
        '
        'chkP1B5
        '
        Me.chkP1B5.AutoSize = True
        Me.chkP1B5.Location = New System.Drawing.Point(193, 74)
        Me.chkP1B5.Name = "chkP1B5"
        Me.chkP1B5.Size = New System.Drawing.Size(61, 16)
        Me.chkP1B5.TabIndex = 7
        Me.chkP1B5.Text = "정보(&I)"
        Me.chkP1B5.UseVisualStyleBackColor = True
        '
        'chkP1B4
        '
        Me.chkP1B4.AutoSize = True
        Me.chkP1B4.Location = New System.Drawing.Point(122, 74)
        Me.chkP1B4.Name = "chkP1B4"
        Me.chkP1B4.Size = New System.Drawing.Size(66, 16)
        Me.chkP1B4.TabIndex = 6
        Me.chkP1B4.Text = "오류(&R)"
        Me.chkP1B4.UseVisualStyleBackColor = True
        '
        'chkP1B3
        '
        Me.chkP1B3.AutoSize = True
        Me.chkP1B3.Location = New System.Drawing.Point(264, 42)
        Me.chkP1B3.Name = "chkP1B3"
        Me.chkP1B3.Size = New System.Drawing.Size(78, 16)
        Me.chkP1B3.TabIndex = 5
        Me.chkP1B3.Text = "자세히(&B)"
        Me.chkP1B3.UseVisualStyleBackColor = True
        '
        'chkP1B2
        '
        Me.chkP1B2.AutoSize = True
        Me.chkP1B2.Location = New System.Drawing.Point(193, 42)
        Me.chkP1B2.Name = "chkP1B2"
        Me.chkP1B2.Size = New System.Drawing.Size(68, 16)
        Me.chkP1B2.TabIndex = 4
        Me.chkP1B2.Text = "경고(&W)"
        Me.chkP1B2.UseVisualStyleBackColor = True
        '
        'chkP1B1
        '
        Me.chkP1B1.AutoSize = True
        Me.chkP1B1.Location = New System.Drawing.Point(122, 42)
        Me.chkP1B1.Name = "chkP1B1"
        Me.chkP1B1.Size = New System.Drawing.Size(65, 16)
        Me.chkP1B1.TabIndex = 3
        Me.chkP1B1.Text = "위험(&L)"
        Me.chkP1B1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(18, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "이벤트 수준:"
        '
        'comP1A
        '
        Me.comP1A.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1A.Enabled = False
        Me.comP1A.FormattingEnabled = True
        Me.comP1A.Items.AddRange(New Object() {"모든 기간", "지난 1시간", "지난 12시간", "지난 24시간", "지난 7일", "지난 30일", "사용자 지정 범위"})
        Me.comP1A.Location = New System.Drawing.Point(122, 13)
        Me.comP1A.Name = "comP1A"
        Me.comP1A.Size = New System.Drawing.Size(374, 20)
        Me.comP1A.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "로그 기간(&G):"
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.chkP2)
        Me.tabP2.Controls.Add(Me.txtP2)
        Me.tabP2.Controls.Add(Me.Label10)
        Me.tabP2.Location = New System.Drawing.Point(4, 21)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(521, 421)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "XML"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(386, 478)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 26
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(467, 478)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 27
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(18, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(486, 34)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "이벤트 필터를 XPath 양식으로 제공하려면 아래에 있는 [수동으로 쿼리 편집] 확인란을 선택하십시오."
        '
        'txtP2
        '
        Me.txtP2.Location = New System.Drawing.Point(20, 54)
        Me.txtP2.Multiline = True
        Me.txtP2.Name = "txtP2"
        Me.txtP2.ReadOnly = True
        Me.txtP2.Size = New System.Drawing.Size(484, 306)
        Me.txtP2.TabIndex = 16
        '
        'chkP2
        '
        Me.chkP2.AutoSize = True
        Me.chkP2.Enabled = False
        Me.chkP2.Location = New System.Drawing.Point(20, 376)
        Me.chkP2.Name = "chkP2"
        Me.chkP2.Size = New System.Drawing.Size(147, 16)
        Me.chkP2.TabIndex = 17
        Me.chkP2.Text = "수동으로 쿼리 편집(&Q)"
        Me.chkP2.UseVisualStyleBackColor = True
        '
        'frmFilter
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 513)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFilter"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "현재 로그 필터링"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents rdoP1C2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoP1C1 As System.Windows.Forms.RadioButton
    Friend WithEvents chkP1B5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP1B4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP1B3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP1B2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkP1B1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comP1A As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents btnP1 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtP1H As System.Windows.Forms.TextBox
    Friend WithEvents txtP1G As System.Windows.Forms.TextBox
    Friend WithEvents txtP1D As System.Windows.Forms.TextBox
    Friend WithEvents comP1F As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents comP1E As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents comP1C2 As System.Windows.Forms.ComboBox
    Friend WithEvents comP1C1 As System.Windows.Forms.ComboBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents chkP2 As System.Windows.Forms.CheckBox
    Friend WithEvents txtP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
End Class
