<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGetData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGetData))
        Me.btnGet = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lstSoce = New System.Windows.Forms.ListBox
        Me.lblDir = New System.Windows.Forms.Label
        Me.btnStart = New System.Windows.Forms.Button
        Me.lblCount = New System.Windows.Forms.Label
        Me.lblCount2 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnGet
        '
        Me.btnGet.Location = New System.Drawing.Point(466, 18)
        Me.btnGet.Name = "btnGet"
        Me.btnGet.Size = New System.Drawing.Size(75, 23)
        Me.btnGet.TabIndex = 0
        Me.btnGet.Text = "가져오기"
        Me.btnGet.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(731, 529)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 1
        Me.btnCancel.Text = "닫기"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'lstSoce
        '
        Me.lstSoce.FormattingEnabled = True
        Me.lstSoce.ItemHeight = 12
        Me.lstSoce.Location = New System.Drawing.Point(12, 74)
        Me.lstSoce.Name = "lstSoce"
        Me.lstSoce.Size = New System.Drawing.Size(794, 448)
        Me.lstSoce.TabIndex = 2
        '
        'lblDir
        '
        Me.lblDir.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDir.Location = New System.Drawing.Point(12, 21)
        Me.lblDir.Name = "lblDir"
        Me.lblDir.Size = New System.Drawing.Size(448, 23)
        Me.lblDir.TabIndex = 3
        Me.lblDir.Text = "Label1"
        Me.lblDir.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStart
        '
        Me.btnStart.Location = New System.Drawing.Point(650, 529)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(75, 23)
        Me.btnStart.TabIndex = 4
        Me.btnStart.Text = "추출시작"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'lblCount
        '
        Me.lblCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCount.Location = New System.Drawing.Point(466, 48)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(75, 23)
        Me.lblCount.TabIndex = 6
        Me.lblCount.Text = "Label1"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblCount2
        '
        Me.lblCount2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCount2.Location = New System.Drawing.Point(358, 48)
        Me.lblCount2.Name = "lblCount2"
        Me.lblCount2.Size = New System.Drawing.Size(75, 23)
        Me.lblCount2.TabIndex = 7
        Me.lblCount2.Text = "Label1"
        Me.lblCount2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(445, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(15, 23)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "/"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmGetData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 564)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblCount2)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.lblDir)
        Me.Controls.Add(Me.lstSoce)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnGet)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGetData"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "레지스트리 데이터 추출"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnGet As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lstSoce As System.Windows.Forms.ListBox
    Friend WithEvents lblDir As System.Windows.Forms.Label
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents lblCount2 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
