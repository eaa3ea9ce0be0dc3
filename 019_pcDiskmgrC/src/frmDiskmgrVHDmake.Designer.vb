<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDiskmgrVHDmake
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDir = New System.Windows.Forms.TextBox
        Me.btnDir = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSize = New System.Windows.Forms.TextBox
        Me.comSize = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.rdo2 = New System.Windows.Forms.RadioButton
        Me.rdo1 = New System.Windows.Forms.RadioButton
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(257, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "컴퓨터에 가상 하드 디스크 위치를 지정합니다."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "위치(&L)"
        '
        'txtDir
        '
        Me.txtDir.Location = New System.Drawing.Point(15, 63)
        Me.txtDir.Name = "txtDir"
        Me.txtDir.Size = New System.Drawing.Size(314, 21)
        Me.txtDir.TabIndex = 2
        '
        'btnDir
        '
        Me.btnDir.Enabled = False
        Me.btnDir.Location = New System.Drawing.Point(335, 63)
        Me.btnDir.Name = "btnDir"
        Me.btnDir.Size = New System.Drawing.Size(97, 23)
        Me.btnDir.TabIndex = 3
        Me.btnDir.Text = "찾아보기(&B)..."
        Me.btnDir.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 12)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "가상 하드 디스크 크기(&S):"
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(258, 95)
        Me.txtSize.Name = "txtSize"
        Me.txtSize.Size = New System.Drawing.Size(108, 21)
        Me.txtSize.TabIndex = 5
        '
        'comSize
        '
        Me.comSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comSize.FormattingEnabled = True
        Me.comSize.Items.AddRange(New Object() {"MB", "GB", "TB"})
        Me.comSize.Location = New System.Drawing.Point(372, 96)
        Me.comSize.Name = "comSize"
        Me.comSize.Size = New System.Drawing.Size(60, 20)
        Me.comSize.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.rdo2)
        Me.GroupBox1.Controls.Add(Me.rdo1)
        Me.GroupBox1.Location = New System.Drawing.Point(15, 131)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 162)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "가상 하드 디스크 형식"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(24, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(373, 46)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "가상 하드 디스크가 저장된 데이터 양에 관계없이 고정된 양의 공간을 사용합니다. " & _
            "기본 크기는 실제 하드 디스크에서 사용할 수 있는 최대 공간 크기입니다."
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(373, 46)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "데이터가 저장될 때 이 가상 하드 디스크 크기가 고정된 최대 크기로 확장되며 데이" & _
            "터를 삭제해도 디스크 크기가 자동으로 축소되지 않습니다."
        '
        'rdo2
        '
        Me.rdo2.AutoSize = True
        Me.rdo2.Checked = True
        Me.rdo2.Location = New System.Drawing.Point(7, 89)
        Me.rdo2.Name = "rdo2"
        Me.rdo2.Size = New System.Drawing.Size(126, 16)
        Me.rdo2.TabIndex = 1
        Me.rdo2.TabStop = True
        Me.rdo2.Text = "고정 크기(권장)(&F)"
        Me.rdo2.UseVisualStyleBackColor = True
        '
        'rdo1
        '
        Me.rdo1.AutoSize = True
        Me.rdo1.Location = New System.Drawing.Point(7, 21)
        Me.rdo1.Name = "rdo1"
        Me.rdo1.Size = New System.Drawing.Size(93, 16)
        Me.rdo1.TabIndex = 0
        Me.rdo1.Text = "동적 확장(&D)"
        Me.rdo1.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(280, 300)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(73, 23)
        Me.btnOk.TabIndex = 8
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(359, 300)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(73, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmDiskmgrVHDmake
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(446, 332)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.comSize)
        Me.Controls.Add(Me.txtSize)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnDir)
        Me.Controls.Add(Me.txtDir)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDiskmgrVHDmake"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "가상 하드 디스크 만들기 및 연결"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDir As System.Windows.Forms.TextBox
    Friend WithEvents btnDir As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSize As System.Windows.Forms.TextBox
    Friend WithEvents comSize As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdo2 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
