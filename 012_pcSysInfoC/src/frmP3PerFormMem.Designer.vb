<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmP3PerFormMem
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
    '이 프로시저는 Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkA = New System.Windows.Forms.CheckBox
        Me.groupB = New System.Windows.Forms.GroupBox
        Me.btnSet = New System.Windows.Forms.Button
        Me.rdoC = New System.Windows.Forms.RadioButton
        Me.rdoB = New System.Windows.Forms.RadioButton
        Me.panA = New System.Windows.Forms.Panel
        Me.txtBSize2 = New System.Windows.Forms.TextBox
        Me.txtBSize1 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.rdoA = New System.Windows.Forms.RadioButton
        Me.lblSizeFree = New System.Windows.Forms.Label
        Me.lblDrive = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.dgMem = New System.Windows.Forms.DataGridView
        Me.colDrive = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colMem = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSizeFree = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSizeMin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colSizeMax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.groupC = New System.Windows.Forms.GroupBox
        Me.lblCSize3 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.lblCSize2 = New System.Windows.Forms.Label
        Me.lblCSize1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOk = New System.Windows.Forms.Button
        Me.groupB.SuspendLayout()
        Me.panA.SuspendLayout()
        CType(Me.dgMem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupC.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkA
        '
        Me.chkA.AutoSize = True
        Me.chkA.Checked = True
        Me.chkA.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkA.Location = New System.Drawing.Point(13, 13)
        Me.chkA.Name = "chkA"
        Me.chkA.Size = New System.Drawing.Size(310, 16)
        Me.chkA.TabIndex = 0
        Me.chkA.Text = "모든 드라이브에 대한 페이징 파일 크기 자동 관리(&A)"
        Me.chkA.UseVisualStyleBackColor = True
        '
        'groupB
        '
        Me.groupB.Controls.Add(Me.btnSet)
        Me.groupB.Controls.Add(Me.rdoC)
        Me.groupB.Controls.Add(Me.rdoB)
        Me.groupB.Controls.Add(Me.panA)
        Me.groupB.Controls.Add(Me.rdoA)
        Me.groupB.Controls.Add(Me.lblSizeFree)
        Me.groupB.Controls.Add(Me.lblDrive)
        Me.groupB.Controls.Add(Me.Label4)
        Me.groupB.Controls.Add(Me.Label3)
        Me.groupB.Controls.Add(Me.dgMem)
        Me.groupB.Controls.Add(Me.Label2)
        Me.groupB.Controls.Add(Me.Label1)
        Me.groupB.Enabled = False
        Me.groupB.Location = New System.Drawing.Point(13, 36)
        Me.groupB.Name = "groupB"
        Me.groupB.Size = New System.Drawing.Size(393, 279)
        Me.groupB.TabIndex = 1
        Me.groupB.TabStop = False
        Me.groupB.Text = "드라이브당 페이징 파일 크기"
        '
        'btnSet
        '
        Me.btnSet.Location = New System.Drawing.Point(302, 249)
        Me.btnSet.Name = "btnSet"
        Me.btnSet.Size = New System.Drawing.Size(75, 23)
        Me.btnSet.TabIndex = 12
        Me.btnSet.Text = "설정(&S)"
        Me.btnSet.UseVisualStyleBackColor = True
        '
        'rdoC
        '
        Me.rdoC.AutoSize = True
        Me.rdoC.Location = New System.Drawing.Point(18, 253)
        Me.rdoC.Name = "rdoC"
        Me.rdoC.Size = New System.Drawing.Size(138, 16)
        Me.rdoC.TabIndex = 11
        Me.rdoC.Text = "페이징 파일 없음(&N):"
        Me.rdoC.UseVisualStyleBackColor = True
        '
        'rdoB
        '
        Me.rdoB.AutoSize = True
        Me.rdoB.Checked = True
        Me.rdoB.Location = New System.Drawing.Point(18, 231)
        Me.rdoB.Name = "rdoB"
        Me.rdoB.Size = New System.Drawing.Size(173, 16)
        Me.rdoB.TabIndex = 10
        Me.rdoB.TabStop = True
        Me.rdoB.Text = "시스템이 관리하는 크기(&Y):"
        Me.rdoB.UseVisualStyleBackColor = True
        '
        'panA
        '
        Me.panA.Controls.Add(Me.txtBSize2)
        Me.panA.Controls.Add(Me.txtBSize1)
        Me.panA.Controls.Add(Me.Label8)
        Me.panA.Controls.Add(Me.Label7)
        Me.panA.Enabled = False
        Me.panA.Location = New System.Drawing.Point(18, 172)
        Me.panA.Name = "panA"
        Me.panA.Size = New System.Drawing.Size(359, 53)
        Me.panA.TabIndex = 9
        '
        'txtBSize2
        '
        Me.txtBSize2.Location = New System.Drawing.Point(164, 27)
        Me.txtBSize2.Name = "txtBSize2"
        Me.txtBSize2.Size = New System.Drawing.Size(100, 21)
        Me.txtBSize2.TabIndex = 11
        '
        'txtBSize1
        '
        Me.txtBSize1.Location = New System.Drawing.Point(164, 3)
        Me.txtBSize1.Name = "txtBSize1"
        Me.txtBSize1.Size = New System.Drawing.Size(100, 21)
        Me.txtBSize1.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(108, 12)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "최대 크기(MB)(&X):"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(103, 12)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "처음 크기(MB)(&I):"
        '
        'rdoA
        '
        Me.rdoA.AutoSize = True
        Me.rdoA.Location = New System.Drawing.Point(18, 154)
        Me.rdoA.Name = "rdoA"
        Me.rdoA.Size = New System.Drawing.Size(138, 16)
        Me.rdoA.TabIndex = 7
        Me.rdoA.Text = "사용자 지정 크기(&C):"
        Me.rdoA.UseVisualStyleBackColor = True
        '
        'lblSizeFree
        '
        Me.lblSizeFree.Location = New System.Drawing.Point(189, 135)
        Me.lblSizeFree.Name = "lblSizeFree"
        Me.lblSizeFree.Size = New System.Drawing.Size(188, 12)
        Me.lblSizeFree.TabIndex = 6
        Me.lblSizeFree.Text = "C:"
        '
        'lblDrive
        '
        Me.lblDrive.Location = New System.Drawing.Point(189, 114)
        Me.lblDrive.Name = "lblDrive"
        Me.lblDrive.Size = New System.Drawing.Size(188, 12)
        Me.lblDrive.TabIndex = 5
        Me.lblDrive.Text = "C:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(101, 12)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "사용 가능한 공간:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 114)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "선택한 드라이브:"
        '
        'dgMem
        '
        Me.dgMem.AllowUserToAddRows = False
        Me.dgMem.AllowUserToDeleteRows = False
        Me.dgMem.AllowUserToResizeColumns = False
        Me.dgMem.AllowUserToResizeRows = False
        Me.dgMem.BackgroundColor = System.Drawing.Color.White
        Me.dgMem.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgMem.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgMem.ColumnHeadersVisible = False
        Me.dgMem.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDrive, Me.colMem, Me.colSizeFree, Me.colSizeMin, Me.colSizeMax, Me.colType})
        Me.dgMem.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgMem.Location = New System.Drawing.Point(18, 37)
        Me.dgMem.MultiSelect = False
        Me.dgMem.Name = "dgMem"
        Me.dgMem.RowHeadersVisible = False
        Me.dgMem.RowTemplate.Height = 23
        Me.dgMem.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgMem.Size = New System.Drawing.Size(359, 62)
        Me.dgMem.TabIndex = 2
        '
        'colDrive
        '
        Me.colDrive.FillWeight = 200.0!
        Me.colDrive.Frozen = True
        Me.colDrive.HeaderText = ""
        Me.colDrive.Name = "colDrive"
        Me.colDrive.ReadOnly = True
        Me.colDrive.Width = 200
        '
        'colMem
        '
        Me.colMem.FillWeight = 150.0!
        Me.colMem.Frozen = True
        Me.colMem.HeaderText = ""
        Me.colMem.Name = "colMem"
        Me.colMem.ReadOnly = True
        Me.colMem.Width = 150
        '
        'colSizeFree
        '
        Me.colSizeFree.Frozen = True
        Me.colSizeFree.HeaderText = "사용가능한공간"
        Me.colSizeFree.Name = "colSizeFree"
        Me.colSizeFree.ReadOnly = True
        Me.colSizeFree.Visible = False
        '
        'colSizeMin
        '
        Me.colSizeMin.HeaderText = "최소크기"
        Me.colSizeMin.Name = "colSizeMin"
        Me.colSizeMin.ReadOnly = True
        Me.colSizeMin.Visible = False
        '
        'colSizeMax
        '
        Me.colSizeMax.HeaderText = "최대크기"
        Me.colSizeMax.Name = "colSizeMax"
        Me.colSizeMax.ReadOnly = True
        Me.colSizeMax.Visible = False
        '
        'colType
        '
        Me.colType.HeaderText = "선택유형"
        Me.colType.Name = "colType"
        Me.colType.ReadOnly = True
        Me.colType.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(202, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(126, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "페이징 파일 크기(MB)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "드라이브[볼륨 레이블](&D)"
        '
        'groupC
        '
        Me.groupC.Controls.Add(Me.lblCSize3)
        Me.groupC.Controls.Add(Me.Label14)
        Me.groupC.Controls.Add(Me.lblCSize2)
        Me.groupC.Controls.Add(Me.lblCSize1)
        Me.groupC.Controls.Add(Me.Label11)
        Me.groupC.Controls.Add(Me.Label12)
        Me.groupC.Location = New System.Drawing.Point(13, 322)
        Me.groupC.Name = "groupC"
        Me.groupC.Size = New System.Drawing.Size(393, 93)
        Me.groupC.TabIndex = 2
        Me.groupC.TabStop = False
        Me.groupC.Text = "모든 드라이브의 총 페이징 파일 크기"
        '
        'lblCSize3
        '
        Me.lblCSize3.Location = New System.Drawing.Point(140, 65)
        Me.lblCSize3.Name = "lblCSize3"
        Me.lblCSize3.Size = New System.Drawing.Size(188, 12)
        Me.lblCSize3.TabIndex = 12
        Me.lblCSize3.Text = "2048MB"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(33, 12)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "현재:"
        '
        'lblCSize2
        '
        Me.lblCSize2.Location = New System.Drawing.Point(140, 44)
        Me.lblCSize2.Name = "lblCSize2"
        Me.lblCSize2.Size = New System.Drawing.Size(188, 12)
        Me.lblCSize2.TabIndex = 10
        Me.lblCSize2.Text = "3069MB"
        '
        'lblCSize1
        '
        Me.lblCSize1.Location = New System.Drawing.Point(140, 23)
        Me.lblCSize1.Name = "lblCSize1"
        Me.lblCSize1.Size = New System.Drawing.Size(188, 12)
        Me.lblCSize1.TabIndex = 9
        Me.lblCSize1.Text = "16MB"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 44)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(33, 12)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "권장:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 12)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "최소:"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(331, 421)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "취소"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(250, 421)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 6
        Me.btnOk.Text = "확인"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'frmP3PerFormMem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 456)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.groupC)
        Me.Controls.Add(Me.groupB)
        Me.Controls.Add(Me.chkA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmP3PerFormMem"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "가상 메모리"
        Me.groupB.ResumeLayout(False)
        Me.groupB.PerformLayout()
        Me.panA.ResumeLayout(False)
        Me.panA.PerformLayout()
        CType(Me.dgMem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupC.ResumeLayout(False)
        Me.groupC.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkA As System.Windows.Forms.CheckBox
    Friend WithEvents groupB As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents dgMem As System.Windows.Forms.DataGridView
    Friend WithEvents rdoA As System.Windows.Forms.RadioButton
    Friend WithEvents lblSizeFree As System.Windows.Forms.Label
    Friend WithEvents lblDrive As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnSet As System.Windows.Forms.Button
    Friend WithEvents rdoC As System.Windows.Forms.RadioButton
    Friend WithEvents rdoB As System.Windows.Forms.RadioButton
    Friend WithEvents panA As System.Windows.Forms.Panel
    Friend WithEvents txtBSize2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBSize1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents groupC As System.Windows.Forms.GroupBox
    Friend WithEvents lblCSize3 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lblCSize2 As System.Windows.Forms.Label
    Friend WithEvents lblCSize1 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents colDrive As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSizeFree As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSizeMin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSizeMax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colType As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
