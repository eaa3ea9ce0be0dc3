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
        Me.components = New System.ComponentModel.Container()
        Dim lvg1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("컴퓨터", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvg2 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("제어판", System.Windows.Forms.HorizontalAlignment.Left)
        Dim lvg3 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("관리도구", System.Windows.Forms.HorizontalAlignment.Left)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.panBack = New System.Windows.Forms.Panel()
        Me.comKind = New System.Windows.Forms.ComboBox()
        Me.lvMain = New System.Windows.Forms.ListView()
        Me.colName = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.imgList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picLeft = New System.Windows.Forms.PictureBox()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.panBack.SuspendLayout()
        CType(Me.picLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'panBack
        '
        Me.panBack.BackColor = System.Drawing.Color.White
        Me.panBack.Controls.Add(Me.Label3)
        Me.panBack.Controls.Add(Me.comKind)
        Me.panBack.Controls.Add(Me.lvMain)
        Me.panBack.Controls.Add(Me.Label2)
        Me.panBack.Controls.Add(Me.Label1)
        Me.panBack.Controls.Add(Me.picLeft)
        Me.panBack.Location = New System.Drawing.Point(0, 0)
        Me.panBack.Name = "panBack"
        Me.panBack.Size = New System.Drawing.Size(670, 352)
        Me.panBack.TabIndex = 1
        '
        'comKind
        '
        Me.comKind.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comKind.FormattingEnabled = True
        Me.comKind.Items.AddRange(New Object() {"전체", "PC정비사", "네트워크관리사"})
        Me.comKind.Location = New System.Drawing.Point(478, 13)
        Me.comKind.Name = "comKind"
        Me.comKind.Size = New System.Drawing.Size(164, 20)
        Me.comKind.TabIndex = 4
        '
        'lvMain
        '
        Me.lvMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvMain.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colName})
        lvg1.Header = "컴퓨터"
        lvg1.Name = "lvg1"
        lvg2.Header = "제어판"
        lvg2.Name = "lvg2"
        lvg3.Header = "관리도구"
        lvg3.Name = "lvg3"
        Me.lvMain.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {lvg1, lvg2, lvg3})
        Me.lvMain.Location = New System.Drawing.Point(189, 106)
        Me.lvMain.MultiSelect = False
        Me.lvMain.Name = "lvMain"
        Me.lvMain.Size = New System.Drawing.Size(453, 236)
        Me.lvMain.SmallImageList = Me.imgList
        Me.lvMain.TabIndex = 3
        Me.lvMain.UseCompatibleStateImageBehavior = False
        Me.lvMain.View = System.Windows.Forms.View.Details
        '
        'colName
        '
        Me.colName.Text = "이름"
        Me.colName.Width = 400
        '
        'imgList
        '
        Me.imgList.ImageStream = CType(resources.GetObject("imgList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgList.TransparentColor = System.Drawing.Color.Transparent
        Me.imgList.Images.SetKeyName(0, "bollgreen.png")
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(187, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(468, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "아래 실행 가능한 리스트에서 항목을 선택하고 [에뮬레이터 실행] 버튼을 클릭하세요."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("굴림", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.Location = New System.Drawing.Point(186, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(185, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "VALRIFEN 실습용 에뮬레이터"
        '
        'picLeft
        '
        Me.picLeft.Image = CType(resources.GetObject("picLeft.Image"), System.Drawing.Image)
        Me.picLeft.Location = New System.Drawing.Point(0, 0)
        Me.picLeft.Name = "picLeft"
        Me.picLeft.Size = New System.Drawing.Size(164, 352)
        Me.picLeft.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picLeft.TabIndex = 0
        Me.picLeft.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(544, 371)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(111, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "프로그램 종료"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(427, 371)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(111, 23)
        Me.btnNext.TabIndex = 5
        Me.btnNext.Text = "에뮬레이터 실행"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(187, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(468, 38)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "본 프로그램은 실기 수검을 위해 제작된 것으로 실제 운영체제의 화면이나 구성요소가 다르거나 제한적이므로 각 에뮬레이터상에서 해결 가능한 방법으로 실기 수검에" & _
    " 대한 해결 방법을 구현하여야 합니다."
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(667, 406)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.panBack)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VALRIFEN 실습용 에뮬레이터"
        Me.panBack.ResumeLayout(False)
        Me.panBack.PerformLayout()
        CType(Me.picLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents panBack As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picLeft As System.Windows.Forms.PictureBox
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lvMain As System.Windows.Forms.ListView
    Friend WithEvents colName As System.Windows.Forms.ColumnHeader
    Friend WithEvents imgList As System.Windows.Forms.ImageList
    Friend WithEvents comKind As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
