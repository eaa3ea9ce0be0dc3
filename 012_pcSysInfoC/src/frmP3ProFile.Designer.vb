<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmP3ProFile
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
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem(New String() {"기본 프로필", "1.50MB", "로컬", "로컬", "2014-08-01"}, -1)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmP3ProFile))
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lvProFile = New System.Windows.Forms.ListView()
        Me.btnChange = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOk = New System.Windows.Forms.Button()
        Me.colName = New System.Windows.Forms.ColumnHeader()
        Me.colSize = New System.Windows.Forms.ColumnHeader()
        Me.colStyle = New System.Windows.Forms.ColumnHeader()
        Me.colState = New System.Windows.Forms.ColumnHeader()
        Me.colData = New System.Windows.Forms.ColumnHeader()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(70, 12)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(367, 58)
        Me.Label15.TabIndex = 8
        Me.Label15.Text = "사용자 프로필에는 사용자 계정과 관련된 바탕 화면 설정과 기타 정보가 들어 있습니다. 사용하는 " & _
            "컴퓨터마다 다른 프로필을 만들 수 있습니다. 아니면 사용하는 컴퓨터마다 같은 로밍 프로필을 선" & _
            "택할 수 있습니다."
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(12, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 7
        Me.PictureBox4.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(171, 12)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "이 컴퓨터에 저장된 프로필(&P):"
        '
        'lvProFile
        '
        Me.lvProFile.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName, Me.colSize, Me.colStyle, Me.colState, Me.colData})
        Me.lvProFile.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1})
        Me.lvProFile.Location = New System.Drawing.Point(14, 95)
        Me.lvProFile.Name = "lvProFile"
        Me.lvProFile.Size = New System.Drawing.Size(423, 152)
        Me.lvProFile.TabIndex = 10
        Me.lvProFile.UseCompatibleStateImageBehavior = False
        Me.lvProFile.View = System.Windows.Forms.View.Details
        '
        'btnChange
        '
        Me.btnChange.Enabled = False
        Me.btnChange.Location = New System.Drawing.Point(123, 254)
        Me.btnChange.Name = "btnChange"
        Me.btnChange.Size = New System.Drawing.Size(108, 23)
        Me.btnChange.TabIndex = 11
        Me.btnChange.Text = "유형 변경(&C)..."
        Me.btnChange.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Enabled = False
        Me.btnDel.Location = New System.Drawing.Point(237, 254)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(86, 23)
        Me.btnDel.TabIndex = 12
        Me.btnDel.Text = "삭제(&D)"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Enabled = False
        Me.btnCopy.Location = New System.Drawing.Point(329, 254)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(108, 23)
        Me.btnCopy.TabIndex = 13
        Me.btnCopy.Text = "복사 위치(&T)..."
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 292)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(349, 12)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "새 사용자 계정을 만들려면 제어판에서 사용자 계정을 여십시오."
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(362, 337)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(281, 337)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 15
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'colName
        '
        Me.colName.Text = "이름"
        Me.colName.Width = 170
        '
        'colSize
        '
        Me.colSize.Text = "크기"
        '
        'colStyle
        '
        Me.colStyle.Text = "유형"
        '
        'colState
        '
        Me.colState.Text = "상태"
        '
        'colData
        '
        Me.colData.Text = "수정한 날짜"
        '
        'frmP3ProFile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(452, 373)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnChange)
        Me.Controls.Add(Me.lvProFile)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmP3ProFile"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "사용자 프로필"
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lvProFile As System.Windows.Forms.ListView
    Friend WithEvents btnChange As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents colSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents colStyle As System.Windows.Forms.ColumnHeader
    Friend WithEvents colState As System.Windows.Forms.ColumnHeader
    Friend WithEvents colData As System.Windows.Forms.ColumnHeader
End Class
