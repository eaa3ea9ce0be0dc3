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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProp))
        Me.btnApply = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.tabMain = New System.Windows.Forms.TabControl
        Me.tabP1 = New System.Windows.Forms.TabPage
        Me.nupdownMax = New System.Windows.Forms.NumericUpDown
        Me.btnLogDel = New System.Windows.Forms.Button
        Me.rdoOption3 = New System.Windows.Forms.RadioButton
        Me.rdoOption2 = New System.Windows.Forms.RadioButton
        Me.rdoOption1 = New System.Windows.Forms.RadioButton
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.chkLogUse = New System.Windows.Forms.CheckBox
        Me.lblDate3 = New System.Windows.Forms.Label
        Me.lblDate2 = New System.Windows.Forms.Label
        Me.lblDate1 = New System.Windows.Forms.Label
        Me.lblSize = New System.Windows.Forms.Label
        Me.txtDir = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblKind = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.lvP2 = New System.Windows.Forms.ListView
        Me.Label2 = New System.Windows.Forms.Label
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        CType(Me.nupdownMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabP2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(594, 477)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 7
        Me.btnApply.Text = "적용(&P)"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(513, 477)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(430, 477)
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
        Me.tabMain.Location = New System.Drawing.Point(14, 14)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(655, 454)
        Me.tabMain.TabIndex = 4
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.nupdownMax)
        Me.tabP1.Controls.Add(Me.btnLogDel)
        Me.tabP1.Controls.Add(Me.rdoOption3)
        Me.tabP1.Controls.Add(Me.rdoOption2)
        Me.tabP1.Controls.Add(Me.rdoOption1)
        Me.tabP1.Controls.Add(Me.Label13)
        Me.tabP1.Controls.Add(Me.Label12)
        Me.tabP1.Controls.Add(Me.chkLogUse)
        Me.tabP1.Controls.Add(Me.lblDate3)
        Me.tabP1.Controls.Add(Me.lblDate2)
        Me.tabP1.Controls.Add(Me.lblDate1)
        Me.tabP1.Controls.Add(Me.lblSize)
        Me.tabP1.Controls.Add(Me.txtDir)
        Me.tabP1.Controls.Add(Me.Label7)
        Me.tabP1.Controls.Add(Me.Label6)
        Me.tabP1.Controls.Add(Me.Label5)
        Me.tabP1.Controls.Add(Me.Label4)
        Me.tabP1.Controls.Add(Me.Label3)
        Me.tabP1.Controls.Add(Me.lblKind)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(647, 428)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'nupdownMax
        '
        Me.nupdownMax.Increment = New Decimal(New Integer() {64, 0, 0, 0})
        Me.nupdownMax.Location = New System.Drawing.Point(188, 214)
        Me.nupdownMax.Maximum = New Decimal(New Integer() {1000000000, 0, 0, 0})
        Me.nupdownMax.Name = "nupdownMax"
        Me.nupdownMax.Size = New System.Drawing.Size(134, 21)
        Me.nupdownMax.TabIndex = 19
        Me.nupdownMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nupdownMax.Value = New Decimal(New Integer() {20480, 0, 0, 0})
        '
        'btnLogDel
        '
        Me.btnLogDel.Enabled = False
        Me.btnLogDel.Location = New System.Drawing.Point(520, 390)
        Me.btnLogDel.Name = "btnLogDel"
        Me.btnLogDel.Size = New System.Drawing.Size(110, 23)
        Me.btnLogDel.TabIndex = 18
        Me.btnLogDel.Text = "로그 지우기(&R)"
        Me.btnLogDel.UseVisualStyleBackColor = True
        '
        'rdoOption3
        '
        Me.rdoOption3.AutoSize = True
        Me.rdoOption3.Location = New System.Drawing.Point(38, 312)
        Me.rdoOption3.Name = "rdoOption3"
        Me.rdoOption3.Size = New System.Drawing.Size(284, 16)
        Me.rdoOption3.TabIndex = 17
        Me.rdoOption3.Text = "이벤트 덮어쓰지 않음(수동으로 로그 지우기)(&N)"
        Me.rdoOption3.UseVisualStyleBackColor = True
        '
        'rdoOption2
        '
        Me.rdoOption2.AutoSize = True
        Me.rdoOption2.Location = New System.Drawing.Point(38, 290)
        Me.rdoOption2.Name = "rdoOption2"
        Me.rdoOption2.Size = New System.Drawing.Size(313, 16)
        Me.rdoOption2.TabIndex = 16
        Me.rdoOption2.Text = "로그가 꽉 차면 로그 보관. 이벤트를 덮어쓰지 않음(&A)"
        Me.rdoOption2.UseVisualStyleBackColor = True
        '
        'rdoOption1
        '
        Me.rdoOption1.AutoSize = True
        Me.rdoOption1.Checked = True
        Me.rdoOption1.Location = New System.Drawing.Point(38, 268)
        Me.rdoOption1.Name = "rdoOption1"
        Me.rdoOption1.Size = New System.Drawing.Size(341, 16)
        Me.rdoOption1.TabIndex = 15
        Me.rdoOption1.TabStop = True
        Me.rdoOption1.Text = "필요한 경우 이벤트 덮어쓰기(가장 오래된 이벤트 먼저)(&W)"
        Me.rdoOption1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(20, 241)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(193, 12)
        Me.Label13.TabIndex = 14
        Me.Label13.Text = "최대 이벤트 로그 크기에 도달할때:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(20, 216)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(133, 12)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "최대 로그 크기(KB)(&X):"
        '
        'chkLogUse
        '
        Me.chkLogUse.AutoSize = True
        Me.chkLogUse.Checked = True
        Me.chkLogUse.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkLogUse.Enabled = False
        Me.chkLogUse.Location = New System.Drawing.Point(22, 184)
        Me.chkLogUse.Name = "chkLogUse"
        Me.chkLogUse.Size = New System.Drawing.Size(94, 16)
        Me.chkLogUse.TabIndex = 12
        Me.chkLogUse.Text = "로깅 사용(&E)"
        Me.chkLogUse.UseVisualStyleBackColor = True
        '
        'lblDate3
        '
        Me.lblDate3.Location = New System.Drawing.Point(154, 148)
        Me.lblDate3.Name = "lblDate3"
        Me.lblDate3.Size = New System.Drawing.Size(408, 12)
        Me.lblDate3.TabIndex = 11
        Me.lblDate3.Text = "전체 이름(&F):"
        '
        'lblDate2
        '
        Me.lblDate2.Location = New System.Drawing.Point(154, 122)
        Me.lblDate2.Name = "lblDate2"
        Me.lblDate2.Size = New System.Drawing.Size(408, 12)
        Me.lblDate2.TabIndex = 10
        Me.lblDate2.Text = "전체 이름(&F):"
        '
        'lblDate1
        '
        Me.lblDate1.Location = New System.Drawing.Point(154, 97)
        Me.lblDate1.Name = "lblDate1"
        Me.lblDate1.Size = New System.Drawing.Size(408, 12)
        Me.lblDate1.TabIndex = 9
        Me.lblDate1.Text = "전체 이름(&F):"
        '
        'lblSize
        '
        Me.lblSize.Location = New System.Drawing.Point(154, 72)
        Me.lblSize.Name = "lblSize"
        Me.lblSize.Size = New System.Drawing.Size(408, 12)
        Me.lblSize.TabIndex = 8
        Me.lblSize.Text = "전체 이름(&F):"
        '
        'txtDir
        '
        Me.txtDir.Location = New System.Drawing.Point(156, 42)
        Me.txtDir.Name = "txtDir"
        Me.txtDir.Size = New System.Drawing.Size(474, 21)
        Me.txtDir.TabIndex = 7
        Me.txtDir.Text = "%SystemRoot%\System32\Winevt\Logs\Application.evtx"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(20, 148)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(85, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "액세스한 날짜:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(20, 122)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "수정한 날짜:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(20, 97)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "만든 날짜:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(20, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "로그 크기:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "전체 경로(&L):"
        '
        'lblKind
        '
        Me.lblKind.Location = New System.Drawing.Point(154, 16)
        Me.lblKind.Name = "lblKind"
        Me.lblKind.Size = New System.Drawing.Size(408, 12)
        Me.lblKind.TabIndex = 1
        Me.lblKind.Text = "전체 이름(&F):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(20, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "전체 이름(&F):"
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.Button6)
        Me.tabP2.Controls.Add(Me.Button5)
        Me.tabP2.Controls.Add(Me.Button4)
        Me.tabP2.Controls.Add(Me.Button3)
        Me.tabP2.Controls.Add(Me.Button2)
        Me.tabP2.Controls.Add(Me.Button1)
        Me.tabP2.Controls.Add(Me.lvP2)
        Me.tabP2.Controls.Add(Me.Label2)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(647, 428)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "구독"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Enabled = False
        Me.Button6.Location = New System.Drawing.Point(542, 388)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(88, 23)
        Me.Button6.TabIndex = 7
        Me.Button6.Text = "새로 고침(&R)"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Enabled = False
        Me.Button5.Location = New System.Drawing.Point(448, 388)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(88, 23)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "다시 시도(&T)"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Enabled = False
        Me.Button4.Location = New System.Drawing.Point(354, 388)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(88, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "사용 안 함(&B)"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(209, 388)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(88, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "삭제(&D)"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(115, 388)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(88, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "속성(&O)..."
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.Location = New System.Drawing.Point(21, 388)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "만들기(&C)..."
        Me.Button1.UseVisualStyleBackColor = True
        '
        'lvP2
        '
        Me.lvP2.Location = New System.Drawing.Point(21, 54)
        Me.lvP2.MultiSelect = False
        Me.lvP2.Name = "lvP2"
        Me.lvP2.Size = New System.Drawing.Size(609, 328)
        Me.lvP2.TabIndex = 1
        Me.lvP2.UseCompatibleStateImageBehavior = False
        Me.lvP2.View = System.Windows.Forms.View.Details
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(19, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(611, 32)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "다른 컴퓨터에서 이벤트를 수신하여 기록하도록 컴퓨터를 구성하십시오. 아래에서 해당 단추를 클릭" & _
            "하여 새 구독을 만들거나 기존 구독을 편집하십시오."
        '
        'frmProp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(683, 514)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmProp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "로그 속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        CType(Me.nupdownMax, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabP2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents nupdownMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents btnLogDel As System.Windows.Forms.Button
    Friend WithEvents rdoOption3 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOption2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoOption1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents chkLogUse As System.Windows.Forms.CheckBox
    Friend WithEvents lblDate3 As System.Windows.Forms.Label
    Friend WithEvents lblDate2 As System.Windows.Forms.Label
    Friend WithEvents lblDate1 As System.Windows.Forms.Label
    Friend WithEvents lblSize As System.Windows.Forms.Label
    Friend WithEvents txtDir As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblKind As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lvP2 As System.Windows.Forms.ListView
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
