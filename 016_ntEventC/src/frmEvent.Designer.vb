<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEvent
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEvent))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabP1 = New System.Windows.Forms.TabPage()
        Me.lblLog = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblOpCode = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lblUser = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lblServer = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblOrg = New System.Windows.Forms.Label()
        Me.lblKey = New System.Windows.Forms.Label()
        Me.lblEventID = New System.Windows.Forms.Label()
        Me.lblArea = New System.Windows.Forms.Label()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.txtValue = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblKind = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabP2 = New System.Windows.Forms.TabPage()
        Me.txtView = New System.Windows.Forms.TextBox()
        Me.rdoView2 = New System.Windows.Forms.RadioButton()
        Me.rdoView1 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPrev = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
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
        Me.tabMain.Size = New System.Drawing.Size(624, 372)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.lblLog)
        Me.tabP1.Controls.Add(Me.Label18)
        Me.tabP1.Controls.Add(Me.lblOpCode)
        Me.tabP1.Controls.Add(Me.Label16)
        Me.tabP1.Controls.Add(Me.lblUser)
        Me.tabP1.Controls.Add(Me.Label14)
        Me.tabP1.Controls.Add(Me.lblServer)
        Me.tabP1.Controls.Add(Me.Label12)
        Me.tabP1.Controls.Add(Me.lblName)
        Me.tabP1.Controls.Add(Me.Label10)
        Me.tabP1.Controls.Add(Me.lblOrg)
        Me.tabP1.Controls.Add(Me.lblKey)
        Me.tabP1.Controls.Add(Me.lblEventID)
        Me.tabP1.Controls.Add(Me.lblArea)
        Me.tabP1.Controls.Add(Me.lblDate)
        Me.tabP1.Controls.Add(Me.txtValue)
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
        Me.tabP1.Size = New System.Drawing.Size(616, 346)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "일반"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'lblLog
        '
        Me.lblLog.ForeColor = System.Drawing.Color.Blue
        Me.lblLog.Location = New System.Drawing.Point(122, 308)
        Me.lblLog.Name = "lblLog"
        Me.lblLog.Size = New System.Drawing.Size(166, 12)
        Me.lblLog.TabIndex = 22
        Me.lblLog.Text = "이벤트 로그 도움말"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 308)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(74, 12)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "추가 정보(&I):"
        '
        'lblOpCode
        '
        Me.lblOpCode.Location = New System.Drawing.Point(122, 283)
        Me.lblOpCode.Name = "lblOpCode"
        Me.lblOpCode.Size = New System.Drawing.Size(166, 12)
        Me.lblOpCode.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 283)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(72, 12)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Opcode(&O):"
        '
        'lblUser
        '
        Me.lblUser.Location = New System.Drawing.Point(122, 258)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(166, 12)
        Me.lblUser.TabIndex = 18
        Me.lblUser.Text = "해당 없음"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 12)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "사용자(&U):"
        '
        'lblServer
        '
        Me.lblServer.Location = New System.Drawing.Point(408, 258)
        Me.lblServer.Name = "lblServer"
        Me.lblServer.Size = New System.Drawing.Size(195, 12)
        Me.lblServer.TabIndex = 16
        Me.lblServer.Text = "logserver.example"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(311, 258)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 12)
        Me.Label12.TabIndex = 15
        Me.Label12.Text = "컴퓨터(&R):"
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(122, 229)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(166, 12)
        Me.lblName.TabIndex = 14
        Me.lblName.Text = "전체 이름(&F):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 229)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 12)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "수준(&L):"
        '
        'lblOrg
        '
        Me.lblOrg.Location = New System.Drawing.Point(122, 171)
        Me.lblOrg.Name = "lblOrg"
        Me.lblOrg.Size = New System.Drawing.Size(166, 12)
        Me.lblOrg.TabIndex = 12
        Me.lblOrg.Text = "전체 이름(&F):"
        '
        'lblKey
        '
        Me.lblKey.Location = New System.Drawing.Point(408, 229)
        Me.lblKey.Name = "lblKey"
        Me.lblKey.Size = New System.Drawing.Size(195, 12)
        Me.lblKey.TabIndex = 11
        Me.lblKey.Text = "클래식"
        '
        'lblEventID
        '
        Me.lblEventID.Location = New System.Drawing.Point(122, 200)
        Me.lblEventID.Name = "lblEventID"
        Me.lblEventID.Size = New System.Drawing.Size(166, 12)
        Me.lblEventID.TabIndex = 10
        Me.lblEventID.Text = "전체 이름(&F):"
        '
        'lblArea
        '
        Me.lblArea.Location = New System.Drawing.Point(408, 200)
        Me.lblArea.Name = "lblArea"
        Me.lblArea.Size = New System.Drawing.Size(194, 12)
        Me.lblArea.TabIndex = 9
        Me.lblArea.Text = "전체 이름(&F):"
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(408, 171)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(194, 12)
        Me.lblDate.TabIndex = 8
        Me.lblDate.Text = "전체 이름(&F):"
        '
        'txtValue
        '
        Me.txtValue.BackColor = System.Drawing.SystemColors.Control
        Me.txtValue.Location = New System.Drawing.Point(13, 16)
        Me.txtValue.Multiline = True
        Me.txtValue.Name = "txtValue"
        Me.txtValue.ReadOnly = True
        Me.txtValue.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtValue.Size = New System.Drawing.Size(589, 114)
        Me.txtValue.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(311, 229)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 12)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "키워드(&K):"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "이벤트 ID(&E):"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(311, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "작업 범주(&Y):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(311, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "로그된 날짜(&D):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 171)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "원본(&S):"
        '
        'lblKind
        '
        Me.lblKind.Location = New System.Drawing.Point(122, 142)
        Me.lblKind.Name = "lblKind"
        Me.lblKind.Size = New System.Drawing.Size(166, 12)
        Me.lblKind.TabIndex = 1
        Me.lblKind.Text = "전체 이름(&F):"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 142)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "로그 이름(&M):"
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.txtView)
        Me.tabP2.Controls.Add(Me.rdoView2)
        Me.tabP2.Controls.Add(Me.rdoView1)
        Me.tabP2.Controls.Add(Me.Button6)
        Me.tabP2.Controls.Add(Me.Button5)
        Me.tabP2.Controls.Add(Me.Button4)
        Me.tabP2.Controls.Add(Me.Button3)
        Me.tabP2.Controls.Add(Me.Button2)
        Me.tabP2.Controls.Add(Me.Button1)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(616, 346)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "자세히"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'txtView
        '
        Me.txtView.Location = New System.Drawing.Point(21, 42)
        Me.txtView.Multiline = True
        Me.txtView.Name = "txtView"
        Me.txtView.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtView.Size = New System.Drawing.Size(544, 233)
        Me.txtView.TabIndex = 10
        Me.txtView.Text = resources.GetString("txtView.Text")
        '
        'rdoView2
        '
        Me.rdoView2.AutoSize = True
        Me.rdoView2.Enabled = False
        Me.rdoView2.Location = New System.Drawing.Point(209, 19)
        Me.rdoView2.Name = "rdoView2"
        Me.rdoView2.Size = New System.Drawing.Size(95, 16)
        Me.rdoView2.TabIndex = 9
        Me.rdoView2.Text = "XML 보기(&X)"
        Me.rdoView2.UseVisualStyleBackColor = True
        '
        'rdoView1
        '
        Me.rdoView1.AutoSize = True
        Me.rdoView1.Checked = True
        Me.rdoView1.Enabled = False
        Me.rdoView1.Location = New System.Drawing.Point(21, 19)
        Me.rdoView1.Name = "rdoView1"
        Me.rdoView1.Size = New System.Drawing.Size(106, 16)
        Me.rdoView1.TabIndex = 8
        Me.rdoView1.TabStop = True
        Me.rdoView1.Text = "간단히 보기(&N)"
        Me.rdoView1.UseVisualStyleBackColor = True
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
        'btnCopy
        '
        Me.btnCopy.Location = New System.Drawing.Point(13, 401)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(82, 23)
        Me.btnCopy.TabIndex = 1
        Me.btnCopy.Text = "복사(&P)"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(596, 401)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(82, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "닫기(&C)"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPrev
        '
        Me.btnPrev.Enabled = False
        Me.btnPrev.Location = New System.Drawing.Point(647, 166)
        Me.btnPrev.Name = "btnPrev"
        Me.btnPrev.Size = New System.Drawing.Size(31, 23)
        Me.btnPrev.TabIndex = 3
        Me.btnPrev.Text = "▲"
        Me.btnPrev.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Enabled = False
        Me.btnNext.Location = New System.Drawing.Point(647, 201)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(31, 23)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "▼"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'frmEvent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 435)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrev)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEvent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "로그 속성"
        Me.tabMain.ResumeLayout(False)
        Me.tabP1.ResumeLayout(False)
        Me.tabP1.PerformLayout()
        Me.tabP2.ResumeLayout(False)
        Me.tabP2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents lblKey As System.Windows.Forms.Label
    Friend WithEvents lblEventID As System.Windows.Forms.Label
    Friend WithEvents lblArea As System.Windows.Forms.Label
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtValue As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblKind As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lblOrg As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblServer As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblLog As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblOpCode As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents btnPrev As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents txtView As System.Windows.Forms.TextBox
    Friend WithEvents rdoView2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdoView1 As System.Windows.Forms.RadioButton
End Class
