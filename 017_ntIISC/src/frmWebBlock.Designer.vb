<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebBlock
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
        Me.chkBand = New System.Windows.Forms.CheckBox
        Me.txtBand = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtTime = New System.Windows.Forms.TextBox
        Me.chkConn = New System.Windows.Forms.CheckBox
        Me.txtConn = New System.Windows.Forms.TextBox
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'chkBand
        '
        Me.chkBand.AutoSize = True
        Me.chkBand.Location = New System.Drawing.Point(14, 12)
        Me.chkBand.Text = "대역폭 사용 제한(바이트)(&L):"
        Me.chkBand.Name = "chkBand"
        '
        'txtBand
        '
        Me.txtBand.Location = New System.Drawing.Point(32, 34)
        Me.txtBand.Size = New System.Drawing.Size(200, 21)
        Me.txtBand.Name = "txtBand"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 66)
        Me.Label1.Text = "연결 제한 시간(초)(&T):"
        Me.Label1.Name = "Label1"
        '
        'txtTime
        '
        Me.txtTime.Location = New System.Drawing.Point(32, 82)
        Me.txtTime.Size = New System.Drawing.Size(100, 21)
        Me.txtTime.Name = "txtTime"
        '
        'chkConn
        '
        Me.chkConn.AutoSize = True
        Me.chkConn.Location = New System.Drawing.Point(14, 112)
        Me.chkConn.Text = "연결 수 제한(&N):"
        Me.chkConn.Name = "chkConn"
        '
        'txtConn
        '
        Me.txtConn.Location = New System.Drawing.Point(150, 110)
        Me.txtConn.Size = New System.Drawing.Size(100, 21)
        Me.txtConn.Name = "txtConn"
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(208, 138)
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.Text = "확인"
        Me.btnOk.Name = "btnOk"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(289, 138)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.Text = "취소"
        Me.btnCancel.Name = "btnCancel"
        '
        'frmWebBlock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(376, 170)
        Me.Controls.Add(Me.chkBand)
        Me.Controls.Add(Me.txtBand)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.chkConn)
        Me.Controls.Add(Me.txtConn)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWebBlock"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "웹 사이트 제한 편집"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkBand As System.Windows.Forms.CheckBox
    Friend WithEvents txtBand As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents chkConn As System.Windows.Forms.CheckBox
    Friend WithEvents txtConn As System.Windows.Forms.TextBox
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
