''' <summary>
''' Hosts a child window of mdiMain that copies the device tree in tvList into a DataTable named
''' Hard held by pdgView, and opens a property dialog for the node the user picks. On load the form
''' centres itself in the parent and rebuilds the table. If that fails, or when the form closes, it
''' re-enables mdiMain.Timer1. The field vN is the running row number shared by funOpenExamInfo and
''' subGetnodeData, so rows are appended in tree order: the root, then each category followed at
''' once by its children. Mouse-down records the cursor so a later right-click on a node can show
''' cMenu there, and menu and double-click actions route nodes below the first level to
''' subProperticeOpen, which picks a dialog from the parent node's Tag.
''' </summary>
Public Class frmMain
    Dim vSaveOk As Boolean
    ''' <summary>
    ''' Next row position in pdgView.Table and also the value stored in that row's idx column; it
    ''' must equal the current row count, because each writer adds a row and then addresses it as
    ''' Rows(vN).
    ''' </summary>
    Dim vN As Integer
    ''' <summary>
    ''' Cursor position from the last mouse-down on tvList, kept so tvList_NodeMouseClick can place
    ''' the context menu at the click point.
    ''' </summary>
    Dim vMouseX As Single
    Dim vMouseY As Single

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Turns the parent's timer back on whenever this form closes, the same step Load takes
        ' when the data cannot be built.
        mdiMain.Timer1.Enabled = True
    End Sub


    Private Sub frmmain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vResult As Boolean
        '----------------------------------
        ' 시작 위치의 기본값 구하기
        '----------------------------------
        Dim point1 As System.Drawing.Point
        ' Centres the form in the parent, e.g. parent width 1000 and form width 600 give
        ' (1000-600)/2 = 200. Math.Round with no mode rounds halves to even, so 401/2 = 200.5
        ' gives 200, and a form larger than the parent gives a negative offset.
        Dim v_x As Double = System.Math.Round(((mdiMain.Width - Me.Width) / 2), 0)
        Dim v_y As Double = System.Math.Round(((mdiMain.Height - Me.Height) / 2), 0)
        Dim vX As Integer = v_x
        Dim vY As Integer = v_y
        point1 = New System.Drawing.Point(vX, vY)

        '----------------------------------
        ' 부모 폼과 시작 위치 설정
        '----------------------------------
        Me.MdiParent = mdiMain
        ' The location is set after MdiParent so it is taken relative to the parent's client area.
        Me.Location = point1

        '----------------------------------
        ' 도큐먼트 열기
        '----------------------------------
        vResult = funOpenExamInfo()
        ' On failure the form stays open after the message; only the parent's timer is re-enabled.
        If vResult = False Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "오류")
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If

    End Sub
    '----------------------------------------------------------------------
    ' Check Data Open
    ' Read data
    '----------------------------------------------------------------------
    Private Function funOpenExamInfo() As Boolean
        ' Stays False unless every step in the Try completes, so any exception, such as tvList
        ' having no top node, makes the function report failure.
        Dim vResult As Boolean = False
        Dim i As Integer
        Dim dt1 As DataTable
        Dim dtHard As DataTable

        Try
            '----------------------------------------------------------------
            ' Clear table
            '----------------------------------------------------------------
            vN = 0
            pdgView = New DataView
            dt1 = New DataTable
            dtHard = New DataTable("Hard")
            '-------------------------------------------------------------------------------
            ' column 추가
            '-------------------------------------------------------------------------------
            dtHard.Columns.Add("idx", Type.GetType("System.Int32"))
            dtHard.Columns.Add("Kind")
            dtHard.Columns.Add("Name")
            dtHard.Columns.Add("Tag")
            dtHard.Columns.Add("New", Type.GetType("System.Int32"))
            dtHard.Columns.Add("Edit", Type.GetType("System.Int32"))
            dtHard.Columns.Add("Value1")
            dtHard.Columns.Add("Value2")
            dtHard.Columns.Add("Value3")
            '-------------------------------------------------------------------------------
            ' Table 연결
            '-------------------------------------------------------------------------------
            pdgView.Table = dtHard
            '-------------------------------------------------------------------------------
            ' root 행 추가
            '-------------------------------------------------------------------------------
            pdgView.Table.Rows.Add()
            ' Row 0 is a fixed root entry whose Name is the literal in the next lines rather than
            ' text taken from the tree.
            pdgView.Table.Rows(vN).Item("idx") = vN
            pdgView.Table.Rows(vN).Item("Kind") = "root"
            pdgView.Table.Rows(vN).Item("Name") = "ICQATEST"
            pdgView.Table.Rows(vN).Item("Tag") = "0"
            pdgView.Table.Rows(vN).Item("New") = 0
            pdgView.Table.Rows(vN).Item("Edit") = 0
            pdgView.Table.Rows(vN).Item("Value1") = ""
            pdgView.Table.Rows(vN).Item("Value2") = ""
            pdgView.Table.Rows(vN).Item("Value3") = ""

            vN += 1
            '--------------------------------------------------------------------------------
            ' Nodes & subNodes
            '--------------------------------------------------------------------------------
            For i = 0 To tvList.Nodes(0).Nodes.Count - 1
                pdgView.Table.Rows.Add()
                pdgView.Table.Rows(vN).Item("idx") = vN
                pdgView.Table.Rows(vN).Item("Kind") = tvList.Nodes(0).Nodes(i).Text
                pdgView.Table.Rows(vN).Item("Name") = tvList.Nodes(0).Nodes(i).Text
                ' Tag is copied from the node as it stands; subProperticeOpen later treats the
                ' parent's Tag as a string key such as "1" to "15".
                pdgView.Table.Rows(vN).Item("Tag") = tvList.Nodes(0).Nodes(i).Tag
                pdgView.Table.Rows(vN).Item("New") = 0
                pdgView.Table.Rows(vN).Item("Edit") = 0
                pdgView.Table.Rows(vN).Item("Value1") = ""
                pdgView.Table.Rows(vN).Item("Value2") = ""
                pdgView.Table.Rows(vN).Item("Value3") = ""

                vN += 1

                ' Adds only one further level, so nodes three or more levels below the top node
                ' are not copied into the table.
                subGetnodeData(tvList.Nodes(0).Nodes(i))
            Next

            vResult = True

            ' Runs only if all rows were added, so on failure the tree is left as it was.
            tvList.Nodes(0).Expand()

        Catch ex As Exception
        End Try

        funOpenExamInfo = vResult

    End Function
    '-------------------------------------------------------------------------------
    ' 상세 데이터 변환
    '-------------------------------------------------------------------------------
    Private Sub subGetnodeData(ByVal vNode As TreeNode)
        Dim i As Integer
        Dim n As Integer
        ' A node with no children gives n = 0 and adds no rows.
        n = vNode.Nodes.Count

        For i = 0 To n - 1
            pdgView.Table.Rows.Add()
            pdgView.Table.Rows(vN).Item("idx") = vN
            ' Kind is the parent's text, e.g. a child of the category "Disk" gets Kind "Disk",
            ' while a category row has its own text as both Kind and Name.
            pdgView.Table.Rows(vN).Item("Kind") = vNode.Nodes(i).Parent.Text
            pdgView.Table.Rows(vN).Item("Name") = vNode.Nodes(i).Text
            pdgView.Table.Rows(vN).Item("Tag") = vNode.Nodes(i).Tag
            pdgView.Table.Rows(vN).Item("New") = 0
            pdgView.Table.Rows(vN).Item("Edit") = 0
            pdgView.Table.Rows(vN).Item("Value1") = ""
            pdgView.Table.Rows(vN).Item("Value2") = ""
            pdgView.Table.Rows(vN).Item("Value3") = ""
            vN += 1
        Next

    End Sub
    '-------------------------------------------------------------------------------
    ' 마우스 위치 백업
    '-------------------------------------------------------------------------------
    Private Sub tvList_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvList.MouseDown
        ' MouseDown fires before NodeMouseClick, so these values are current when the context menu
        ' is shown.
        vMouseX = e.X
        vMouseY = e.Y
    End Sub
    '-------------------------------------------------------------------------------
    ' 팝업 메뉴 호출
    '-------------------------------------------------------------------------------
    Private Sub tvList_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvList.NodeMouseClick
        '-------------------------------------------------------------------------------
        ' 팝업 메뉴 실행
        '-------------------------------------------------------------------------------
        If (e.Button = Windows.Forms.MouseButtons.Right) AndAlso (Me.tvList.Nodes.Count > 0) Then
            ' Selects the right-clicked node first, because the property handlers read
            ' SelectedNode rather than the clicked node.
            Me.tvList.SelectedNode = e.Node
            If Not IsNothing(Me.tvList.SelectedNode) Then
                ' The top-level node (Level 0) gets no context menu.
                If Me.tvList.SelectedNode.Level > 0 Then
                    Me.cMenu.Show(Me.tvList, New Point(CType(vMouseX, Integer), CType(vMouseY, Integer)))
                End If
            End If
        End If
    End Sub
    '-------------------------------------------------------------------------------
    ' 메뉴 끝내기
    '-------------------------------------------------------------------------------
    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub
    '-------------------------------------------------------------------------------
    ' 상세 정보 열기
    '-------------------------------------------------------------------------------
    Private Sub mnuActionProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionProp.Click, cmenuProp.Click
        Dim vKey As String
        Dim vCase As Integer

        If IsNothing(tvList.SelectedNode) Then
            Exit Sub
        End If

        vKey = tvList.SelectedNode.Tag
        vCase = tvList.SelectedNode.Level

        Select Case vCase
            Case 0
                Exit Sub
            Case 1
                frmPropA.ShowDialog(Me)
            Case Else
                '------------------------------------------------
                ' Property Open
                '------------------------------------------------
                Call subProperticeOpen()
        End Select

    End Sub
    '-------------------------------------------------------------------------------
    ' 상세 정보 열기
    '-------------------------------------------------------------------------------
    Private Sub tvList_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvList.NodeMouseDoubleClick
        Dim vCase As Integer

        ' Acts on SelectedNode, not e.Node, and only level 2 nodes open a dialog; other levels do
        ' nothing on double-click.
        If IsNothing(tvList.SelectedNode) Then
            Exit Sub
        End If

        vCase = tvList.SelectedNode.Level
        Select Case vCase
            Case 2
                Call subProperticeOpen()
        End Select

    End Sub
    '-------------------------------------------------------------------------------
    ' property list open
    '-------------------------------------------------------------------------------
    Private Sub subProperticeOpen()
        Dim vKey As String
        Dim vKind As String
        Dim vParent As String

        ' Callers reach this only for nodes below level 1, so Parent is present and its Tag
        ' selects the dialog.
        vKey = tvList.SelectedNode.Tag
        vKind = tvList.SelectedNode.Text
        vParent = CType(tvList.SelectedNode.Parent.Tag, String)

        Select Case vParent
            Case "1"
                frmPropB1.ShowDialog(Me)
            Case "2"
                ' Within category "2", one specific node text gets its own dialog; all other nodes
                ' there use frmPropB2.
                If vKind = "표준 이중 채널 PCI IDE 컨트롤러" Then
                    frmPropB2a.ShowDialog(Me)
                Else
                    frmPropB2.ShowDialog(Me)
                End If
            Case "3"
                ' Any exception from the category "3" dialog is discarded so the main form keeps
                ' running.
                Try
                    frmPropB3.ShowDialog(Me)
                Catch ex As Exception

                End Try
            Case "4"
                frmPropB4.ShowDialog(Me)
            Case "5"
                frmPropB5.ShowDialog(Me)
            Case "6"
                frmPropB6.ShowDialog(Me)
            Case "7"
                ' Categories "7", "9", "10", "11", "14" and any unlisted Tag all share frmPropB16.
                frmPropB16.ShowDialog(Me)
            Case "8"
                ' In category "8" the keys "8-1" through "8-5" use frmPropB8 and every other key
                ' uses frmPropB8a; Or evaluates all five comparisons, which only costs time.
                If vKey = "8-1" Or vKey = "8-2" Or vKey = "8-3" Or vKey = "8-4" Or vKey = "8-5" Then
                    frmPropB8.ShowDialog(Me)
                Else
                    frmPropB8a.ShowDialog(Me)
                End If
            Case "9"
                frmPropB16.ShowDialog(Me)
            Case "10"
                frmPropB16.ShowDialog(Me)
            Case "11"
                frmPropB16.ShowDialog(Me)
            Case "12"
                frmPropB12.ShowDialog(Me)
            Case "13"
                ' In category "13" only key "13-1" gets frmPropB13; for example "13-2" opens
                ' frmPropB13a.
                If vKey = "13-1" Then
                    frmPropB13.ShowDialog(Me)
                Else
                    frmPropB13a.ShowDialog(Me)
                End If
            Case "14"
                frmPropB16.ShowDialog(Me)
            Case "15"
                frmPropB15.ShowDialog(Me)
            Case Else
                frmPropB16.ShowDialog(Me)
        End Select

    End Sub

End Class
