<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFTPBind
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
        Me.lvFTPBind = New System.Windows.Forms.ListView
        Me.Label1 = New System.Windows.Forms.Label
        Me.comIP = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtPort = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtHost = New System.Windows.Forms.TextBox
        Me.btnAdd = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.btnDel = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lvFTPBind
        '
        Me.lvFTPBind.Columns.Add("종류", 60)
        Me.lvFTPBind.Columns.Add("호스트 이름", 120)
        Me.lvFTPBind.Columns.Add("포트", 60)
        Me.lvFTPBind.Columns.Add("IP 주소", 120)
        Me.lvFTPBind.Location = New System.Drawing.Point(12, 12)
        Me.lvFTPBind.Size = New System.Drawing.Size(487, 132)
        Me.lvFTPBind.FullRowSelect = True
        Me.lvFTPBind.MultiSelect = False
        Me.lvFTPBind.View = System.Windows.Forms.View.Details
        Me.lvFTPBind.Name = "lvFTPBind"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 155)
        Me.Label1.Text = "IP 주소(&I):"
        Me.Label1.Name = "Label1"
        '
        'comIP
        '
        Me.comIP.Location = New System.Drawing.Point(14, 171)
        Me.comIP.Size = New System.Drawing.Size(200, 20)
        Me.comIP.Items.AddRange(New Object() {"지정하지 않은 모든 IP"})
        Me.comIP.Name = "comIP"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(225, 155)
        Me.Label2.Text = "포트(&O):"
        Me.Label2.Name = "Label2"
        '
        'txtPort
        '
        Me.txtPort.Location = New System.Drawing.Point(227, 171)
        Me.txtPort.Size = New System.Drawing.Size(60, 21)
        Me.txtPort.Text = "21"
        Me.txtPort.Name = "txtPort"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(298, 155)
        Me.Label3.Text = "호스트 이름(&H):"
        Me.Label3.Name = "Label3"
        '
        'txtHost
        '
        Me.txtHost.Location = New System.Drawing.Point(300, 171)
        Me.txtHost.Size = New System.Drawing.Size(199, 21)
        Me.txtHost.Name = "txtHost"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(505, 12)
        Me.btnAdd.Size = New System.Drawing.Size(106, 23)
        Me.btnAdd.Text = "추가(&A)"
        Me.btnAdd.Name = "btnAdd"
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(505, 41)
        Me.btnEdit.Size = New System.Drawing.Size(106, 23)
        Me.btnEdit.Enabled = False
        Me.btnEdit.Text = "편집(&E)"
        Me.btnEdit.Name = "btnEdit"
        '
        'btnDel
        '
        Me.btnDel.Location = New System.Drawing.Point(505, 70)
        Me.btnDel.Size = New System.Drawing.Size(106, 23)
        Me.btnDel.Enabled = False
        Me.btnDel.Text = "제거(&R)"
        Me.btnDel.Name = "btnDel"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(505, 195)
        Me.btnClose.Size = New System.Drawing.Size(106, 23)
        Me.btnClose.Text = "닫기(&C)"
        Me.btnClose.Name = "btnClose"
        '
        'frmFTPBind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 230)
        Me.Controls.Add(Me.lvFTPBind)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.comIP)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPort)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtHost)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFTPBind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "사이트 바인딩"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lvFTPBind As System.Windows.Forms.ListView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents comIP As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
