<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFind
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFind))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFind = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkKey = New System.Windows.Forms.CheckBox()
        Me.chkValue = New System.Windows.Forms.CheckBox()
        Me.chkData = New System.Windows.Forms.CheckBox()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "찾을 내용(&N):"
        '
        'txtFind
        '
        Me.txtFind.Location = New System.Drawing.Point(103, 14)
        Me.txtFind.Name = "txtFind"
        Me.txtFind.Size = New System.Drawing.Size(222, 21)
        Me.txtFind.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkKey)
        Me.GroupBox1.Controls.Add(Me.chkValue)
        Me.GroupBox1.Controls.Add(Me.chkData)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 46)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "찾을 대상"
        '
        'chkKey
        '
        Me.chkKey.AutoSize = True
        Me.chkKey.Checked = True
        Me.chkKey.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKey.Location = New System.Drawing.Point(12, 20)
        Me.chkKey.Name = "chkKey"
        Me.chkKey.Size = New System.Drawing.Size(58, 16)
        Me.chkKey.TabIndex = 0
        Me.chkKey.Text = "키(&K)"
        Me.chkKey.UseVisualStyleBackColor = True
        '
        'chkValue
        '
        Me.chkValue.AutoSize = True
        Me.chkValue.Checked = True
        Me.chkValue.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkValue.Location = New System.Drawing.Point(12, 42)
        Me.chkValue.Name = "chkValue"
        Me.chkValue.Size = New System.Drawing.Size(58, 16)
        Me.chkValue.TabIndex = 1
        Me.chkValue.Text = "값(&V)"
        Me.chkValue.UseVisualStyleBackColor = True
        '
        'chkData
        '
        Me.chkData.AutoSize = True
        Me.chkData.Checked = True
        Me.chkData.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkData.Location = New System.Drawing.Point(12, 64)
        Me.chkData.Name = "chkData"
        Me.chkData.Size = New System.Drawing.Size(82, 16)
        Me.chkData.TabIndex = 2
        Me.chkData.Text = "데이터(&D)"
        Me.chkData.UseVisualStyleBackColor = True
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Location = New System.Drawing.Point(14, 142)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(158, 16)
        Me.chkAll.TabIndex = 3
        Me.chkAll.Text = "전체 문자열만 일치(&W)"
        Me.chkAll.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(337, 12)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(86, 23)
        Me.btnNext.TabIndex = 4
        Me.btnNext.Text = "다음 찾기(&F)"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(337, 41)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(86, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'frmFind
        '
        Me.AcceptButton = Me.btnNext
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(435, 170)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFind)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkAll)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFind"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "찾기"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFind As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkKey As System.Windows.Forms.CheckBox
    Friend WithEvents chkValue As System.Windows.Forms.CheckBox
    Friend WithEvents chkData As System.Windows.Forms.CheckBox
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
