<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnP1More = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblP1Time2 = New System.Windows.Forms.Label
        Me.lblP1Time1 = New System.Windows.Forms.Label
        Me.lblP1Date2 = New System.Windows.Forms.Label
        Me.lblP1Date1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.comP1Week = New System.Windows.Forms.ComboBox
        Me.comP1Time2 = New System.Windows.Forms.ComboBox
        Me.comP1Time1 = New System.Windows.Forms.ComboBox
        Me.comP1Date2 = New System.Windows.Forms.ComboBox
        Me.comP1Date1 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.comP1Country = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.tabP2 = New System.Windows.Forms.TabPage
        Me.comP2Country = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.tabP3 = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.btnP3Keyboard = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.tabP4 = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblP4Location = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnP4Change = New System.Windows.Forms.Button
        Me.Label15 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnP4Copy = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnApply = New System.Windows.Forms.Button
        Me.tabMain.SuspendLayout()
        Me.tabP1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tabP2.SuspendLayout()
        Me.tabP3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.tabP4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabP1)
        Me.tabMain.Controls.Add(Me.tabP2)
        Me.tabMain.Controls.Add(Me.tabP3)
        Me.tabMain.Controls.Add(Me.tabP4)
        Me.tabMain.Location = New System.Drawing.Point(13, 13)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(466, 455)
        Me.tabMain.TabIndex = 0
        '
        'tabP1
        '
        Me.tabP1.Controls.Add(Me.btnP1More)
        Me.tabP1.Controls.Add(Me.GroupBox2)
        Me.tabP1.Controls.Add(Me.GroupBox1)
        Me.tabP1.Controls.Add(Me.comP1Country)
        Me.tabP1.Controls.Add(Me.Label1)
        Me.tabP1.Location = New System.Drawing.Point(4, 22)
        Me.tabP1.Name = "tabP1"
        Me.tabP1.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP1.Size = New System.Drawing.Size(458, 429)
        Me.tabP1.TabIndex = 0
        Me.tabP1.Text = "형식"
        Me.tabP1.UseVisualStyleBackColor = True
        '
        'btnP1More
        '
        Me.btnP1More.Enabled = False
        Me.btnP1More.Location = New System.Drawing.Point(321, 387)
        Me.btnP1More.Name = "btnP1More"
        Me.btnP1More.Size = New System.Drawing.Size(117, 23)
        Me.btnP1More.TabIndex = 4
        Me.btnP1More.Text = "추가 설정(&D)..."
        Me.btnP1More.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblP1Time2)
        Me.GroupBox2.Controls.Add(Me.lblP1Time1)
        Me.GroupBox2.Controls.Add(Me.lblP1Date2)
        Me.GroupBox2.Controls.Add(Me.lblP1Date1)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 259)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(420, 122)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "예"
        '
        'lblP1Time2
        '
        Me.lblP1Time2.Location = New System.Drawing.Point(138, 99)
        Me.lblP1Time2.Name = "lblP1Time2"
        Me.lblP1Time2.Size = New System.Drawing.Size(262, 12)
        Me.lblP1Time2.TabIndex = 12
        Me.lblP1Time2.Text = "자세한 시간:"
        '
        'lblP1Time1
        '
        Me.lblP1Time1.Location = New System.Drawing.Point(137, 73)
        Me.lblP1Time1.Name = "lblP1Time1"
        Me.lblP1Time1.Size = New System.Drawing.Size(262, 12)
        Me.lblP1Time1.TabIndex = 11
        Me.lblP1Time1.Text = "간단한 시간:"
        '
        'lblP1Date2
        '
        Me.lblP1Date2.Location = New System.Drawing.Point(138, 47)
        Me.lblP1Date2.Name = "lblP1Date2"
        Me.lblP1Date2.Size = New System.Drawing.Size(262, 12)
        Me.lblP1Date2.TabIndex = 10
        Me.lblP1Date2.Text = "자세한 날짜:"
        '
        'lblP1Date1
        '
        Me.lblP1Date1.Location = New System.Drawing.Point(138, 19)
        Me.lblP1Date1.Name = "lblP1Date1"
        Me.lblP1Date1.Size = New System.Drawing.Size(262, 12)
        Me.lblP1Date1.TabIndex = 9
        Me.lblP1Date1.Text = "간단한 날짜:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 12)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "자세한 시간:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 73)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(73, 12)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "간단한 시간:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 47)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 12)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "자세한 날짜:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 19)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(73, 12)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "간단한 날짜:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.comP1Week)
        Me.GroupBox1.Controls.Add(Me.comP1Time2)
        Me.GroupBox1.Controls.Add(Me.comP1Time1)
        Me.GroupBox1.Controls.Add(Me.comP1Date2)
        Me.GroupBox1.Controls.Add(Me.comP1Date1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(18, 74)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(420, 178)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "날짜 및 시간 형식"
        '
        'comP1Week
        '
        Me.comP1Week.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1Week.FormattingEnabled = True
        Me.comP1Week.Items.AddRange(New Object() {"일요일", "월요일", "화요일", "수요일", "목요일", "금요일", "토요일"})
        Me.comP1Week.Location = New System.Drawing.Point(140, 134)
        Me.comP1Week.Name = "comP1Week"
        Me.comP1Week.Size = New System.Drawing.Size(274, 20)
        Me.comP1Week.TabIndex = 10
        '
        'comP1Time2
        '
        Me.comP1Time2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1Time2.FormattingEnabled = True
        Me.comP1Time2.Items.AddRange(New Object() {"tt h:mm:ss", "tt hh:mm:ss", "H:mm:ss", "HH:mm:ss"})
        Me.comP1Time2.Location = New System.Drawing.Point(140, 108)
        Me.comP1Time2.Name = "comP1Time2"
        Me.comP1Time2.Size = New System.Drawing.Size(274, 20)
        Me.comP1Time2.TabIndex = 9
        '
        'comP1Time1
        '
        Me.comP1Time1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1Time1.FormattingEnabled = True
        Me.comP1Time1.Items.AddRange(New Object() {"tt h:mm", "tt hh:mm", "H:mm", "HH:mm"})
        Me.comP1Time1.Location = New System.Drawing.Point(140, 82)
        Me.comP1Time1.Name = "comP1Time1"
        Me.comP1Time1.Size = New System.Drawing.Size(274, 20)
        Me.comP1Time1.TabIndex = 8
        '
        'comP1Date2
        '
        Me.comP1Date2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1Date2.FormattingEnabled = True
        Me.comP1Date2.Items.AddRange(New Object() {"yyyy'년' M'월' d'일' dddd", "yyyy'년' M'월' d'일'", "yy'년' M'월' d'일' dddd", "yy'년' M'월' d'일'", "yyyy'년' MM'월' dd'일' dddd", "yyyy'년' MM'월' dd'일'"})
        Me.comP1Date2.Location = New System.Drawing.Point(140, 56)
        Me.comP1Date2.Name = "comP1Date2"
        Me.comP1Date2.Size = New System.Drawing.Size(274, 20)
        Me.comP1Date2.TabIndex = 7
        '
        'comP1Date1
        '
        Me.comP1Date1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1Date1.FormattingEnabled = True
        Me.comP1Date1.Items.AddRange(New Object() {"yyyy-MM-dd", "yy-MM-dd", "yy-M-d", "yyyy-M-d"})
        Me.comP1Date1.Location = New System.Drawing.Point(140, 28)
        Me.comP1Date1.Name = "comP1Date1"
        Me.comP1Date1.Size = New System.Drawing.Size(274, 20)
        Me.comP1Date1.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 137)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(81, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "시작 요일(&W):"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 111)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 12)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "자세한 시간(&O):"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 12)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "간단한 시간(&H):"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "자세한 날짜(&L):"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "간단한 날짜(&S):"
        '
        'comP1Country
        '
        Me.comP1Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP1Country.FormattingEnabled = True
        Me.comP1Country.Location = New System.Drawing.Point(18, 32)
        Me.comP1Country.Name = "comP1Country"
        Me.comP1Country.Size = New System.Drawing.Size(420, 20)
        Me.comP1Country.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "형식(&F):"
        '
        'tabP2
        '
        Me.tabP2.Controls.Add(Me.comP2Country)
        Me.tabP2.Controls.Add(Me.Label12)
        Me.tabP2.Controls.Add(Me.Label11)
        Me.tabP2.Location = New System.Drawing.Point(4, 22)
        Me.tabP2.Name = "tabP2"
        Me.tabP2.Padding = New System.Windows.Forms.Padding(3)
        Me.tabP2.Size = New System.Drawing.Size(458, 429)
        Me.tabP2.TabIndex = 1
        Me.tabP2.Text = "위치"
        Me.tabP2.UseVisualStyleBackColor = True
        '
        'comP2Country
        '
        Me.comP2Country.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comP2Country.FormattingEnabled = True
        Me.comP2Country.Location = New System.Drawing.Point(18, 92)
        Me.comP2Country.Name = "comP2Country"
        Me.comP2Country.Size = New System.Drawing.Size(420, 20)
        Me.comP2Country.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(18, 73)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 12)
        Me.Label12.TabIndex = 1
        Me.Label12.Text = "현재 위치(&C):"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(16, 17)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(423, 43)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Windows를 비록한 일부 소프트웨어에서는 지역별로 추가 콘텐츠를 제공합니다. 일부 서비스에서는 뉴스나 " & _
            "날씨 같은 지역 정보를 제공합니다."
        '
        'tabP3
        '
        Me.tabP3.Controls.Add(Me.GroupBox3)
        Me.tabP3.Location = New System.Drawing.Point(4, 22)
        Me.tabP3.Name = "tabP3"
        Me.tabP3.Size = New System.Drawing.Size(458, 429)
        Me.tabP3.TabIndex = 2
        Me.tabP3.Text = "키보드 및 언어"
        Me.tabP3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnP3Keyboard)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(428, 97)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "키보드 및 기타 입력 언어"
        '
        'btnP3Keyboard
        '
        Me.btnP3Keyboard.Location = New System.Drawing.Point(261, 49)
        Me.btnP3Keyboard.Name = "btnP3Keyboard"
        Me.btnP3Keyboard.Size = New System.Drawing.Size(156, 23)
        Me.btnP3Keyboard.TabIndex = 2
        Me.btnP3Keyboard.Text = "키보드 변경(&C)..."
        Me.btnP3Keyboard.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(373, 12)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "키보드 또는 입력 언어를 변경하려면 [키보드 변경]을 클릭하십시오."
        '
        'tabP4
        '
        Me.tabP4.Controls.Add(Me.GroupBox5)
        Me.tabP4.Controls.Add(Me.GroupBox4)
        Me.tabP4.Location = New System.Drawing.Point(4, 22)
        Me.tabP4.Name = "tabP4"
        Me.tabP4.Size = New System.Drawing.Size(458, 429)
        Me.tabP4.TabIndex = 3
        Me.tabP4.Text = "관리자 옵션"
        Me.tabP4.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblP4Location)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.btnP4Change)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 145)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(428, 157)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "유니코드를 지원하지 않는 프로그램용 언어"
        '
        'lblP4Location
        '
        Me.lblP4Location.Location = New System.Drawing.Point(23, 81)
        Me.lblP4Location.Name = "lblP4Location"
        Me.lblP4Location.Size = New System.Drawing.Size(224, 20)
        Me.lblP4Location.TabIndex = 4
        Me.lblP4Location.Text = "한국어(대한민국)"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(7, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(399, 20)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "유니코드를 지원하지 않는 프로그램에 사용하는 언어:"
        '
        'btnP4Change
        '
        Me.btnP4Change.Location = New System.Drawing.Point(237, 108)
        Me.btnP4Change.Name = "btnP4Change"
        Me.btnP4Change.Size = New System.Drawing.Size(169, 23)
        Me.btnP4Change.TabIndex = 2
        Me.btnP4Change.Text = "시스템 로캘 변경(&C)..."
        Me.btnP4Change.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(7, 21)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(399, 35)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "이 설정(시스템 로캘)은 유니코드를 지원하지 않는 프로그램에서 텍스트를 표시할 때 사용되는 언어를 제어" & _
            "합니다."
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.btnP4Copy)
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(428, 127)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "시작 화면 및 새 사용자 계정"
        '
        'btnP4Copy
        '
        Me.btnP4Copy.Enabled = False
        Me.btnP4Copy.Location = New System.Drawing.Point(273, 71)
        Me.btnP4Copy.Name = "btnP4Copy"
        Me.btnP4Copy.Size = New System.Drawing.Size(133, 23)
        Me.btnP4Copy.TabIndex = 2
        Me.btnP4Copy.Text = "설정 복사(&O)..."
        Me.btnP4Copy.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(7, 21)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(399, 35)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "국가별 설정을 보고 시작 화면, 시스템 계정 및 새 사용자 계정으로 복사 할 수 있습니다."
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(242, 474)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 1
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(323, 474)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnApply
        '
        Me.btnApply.Enabled = False
        Me.btnApply.Location = New System.Drawing.Point(404, 474)
        Me.btnApply.Name = "btnApply"
        Me.btnApply.Size = New System.Drawing.Size(75, 23)
        Me.btnApply.TabIndex = 3
        Me.btnApply.Text = "적용"
        Me.btnApply.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(491, 508)
        Me.Controls.Add(Me.btnApply)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.tabMain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "국가 및 언어"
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
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tabP4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents tabP1 As System.Windows.Forms.TabPage
    Friend WithEvents comP1Country As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tabP2 As System.Windows.Forms.TabPage
    Friend WithEvents tabP3 As System.Windows.Forms.TabPage
    Friend WithEvents tabP4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents comP1Week As System.Windows.Forms.ComboBox
    Friend WithEvents comP1Time2 As System.Windows.Forms.ComboBox
    Friend WithEvents comP1Time1 As System.Windows.Forms.ComboBox
    Friend WithEvents comP1Date2 As System.Windows.Forms.ComboBox
    Friend WithEvents comP1Date1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblP1Time2 As System.Windows.Forms.Label
    Friend WithEvents lblP1Time1 As System.Windows.Forms.Label
    Friend WithEvents lblP1Date2 As System.Windows.Forms.Label
    Friend WithEvents lblP1Date1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnP1More As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnApply As System.Windows.Forms.Button
    Friend WithEvents comP2Country As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP3Keyboard As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP4Change As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnP4Copy As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblP4Location As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

End Class
