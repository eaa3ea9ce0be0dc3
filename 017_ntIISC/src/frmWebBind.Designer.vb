<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebBind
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
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"http", "", "80", "*", ""}, -1)
        Me.lvWebBind = New System.Windows.Forms.ListView()
        Me.colwBindKind = New System.Windows.Forms.ColumnHeader()
        Me.colwBindHost = New System.Windows.Forms.ColumnHeader()
        Me.colwBindPort = New System.Windows.Forms.ColumnHeader()
        Me.colwBindIP = New System.Windows.Forms.ColumnHeader()
        Me.colwBindInfo = New System.Windows.Forms.ColumnHeader()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.btnEdit = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnFind = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lvWebBind
        '
        Me.lvWebBind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvWebBind.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colwBindKind, Me.colwBindHost, Me.colwBindPort, Me.colwBindIP, Me.colwBindInfo})
        Me.lvWebBind.FullRowSelect = True
        Me.lvWebBind.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem3})
        Me.lvWebBind.Location = New System.Drawing.Point(12, 12)
        Me.lvWebBind.MultiSelect = False
        Me.lvWebBind.Name = "lvWebBind"
        Me.lvWebBind.Size = New System.Drawing.Size(487, 132)
        Me.lvWebBind.TabIndex = 80
        Me.lvWebBind.UseCompatibleStateImageBehavior = False
        Me.lvWebBind.View = System.Windows.Forms.View.Details
        '
        'colwBindKind
        '
        Me.colwBindKind.Text = "종류"
        '
        'colwBindHost
        '
        Me.colwBindHost.Text = "호스트 이름"
        Me.colwBindHost.Width = 120
        '
        'colwBindPort
        '
        Me.colwBindPort.Text = "포트"
        '
        'colwBindIP
        '
        Me.colwBindIP.Text = "IP 주소"
        Me.colwBindIP.Width = 120
        '
        'colwBindInfo
        '
        Me.colwBindInfo.Text = "바인딩 정보"
        Me.colwBindInfo.Width = 120
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(505, 12)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(106, 23)
        Me.btnAdd.TabIndex = 81
        Me.btnAdd.Text = "추가(&A)..."
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnEdit
        '
        Me.btnEdit.Enabled = False
        Me.btnEdit.Location = New System.Drawing.Point(505, 41)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(106, 23)
        Me.btnEdit.TabIndex = 82
        Me.btnEdit.Text = "편집(&E)..."
        Me.btnEdit.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Enabled = False
        Me.btnDel.Location = New System.Drawing.Point(505, 70)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(106, 23)
        Me.btnDel.TabIndex = 83
        Me.btnDel.Text = "제거(&R)"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Enabled = False
        Me.btnFind.Location = New System.Drawing.Point(505, 99)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(106, 23)
        Me.btnFind.TabIndex = 84
        Me.btnFind.Text = "찾아보기(&B)"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(505, 158)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(106, 23)
        Me.btnClose.TabIndex = 85
        Me.btnClose.Text = "닫기(&C)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmWebBind
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(625, 193)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnFind)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.lvWebBind)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWebBind"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "사이트 바인딩"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lvWebBind As System.Windows.Forms.ListView
    Friend WithEvents colwBindKind As System.Windows.Forms.ColumnHeader
    Friend WithEvents colwBindHost As System.Windows.Forms.ColumnHeader
    Friend WithEvents colwBindPort As System.Windows.Forms.ColumnHeader
    Friend WithEvents colwBindIP As System.Windows.Forms.ColumnHeader
    Friend WithEvents colwBindInfo As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
