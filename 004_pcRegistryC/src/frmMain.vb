''' <summary>
''' Loads a list of registry key paths from an embedded resource into an in-memory table, shows it
''' as a key tree (tvLeft) and a value list (lvEx), and records every added, renamed, edited and
''' deleted key or value in that table. Each resource line yields a key row and a default-value row.
''' Tree nodes and list items carry the row's idx in their Tag, and paths are matched against HDir
''' after the root label "컴퓨터\" is stripped from FullPath. HNew marks row state (0 loaded, 1 added,
''' 2 changed, -1 deleted), and lookups filter on HNew&gt;=0, so deleted rows stay in the table but
''' drop out of view and search. All handlers share the one DataView vdgView: each sets its
''' RowFilter, reads through it, then resets the filter to an empty string. Edits pass through the
''' frmEdit dialogs via pRow and pidx, searches through frmFind via pFindText and pFOption.
''' </summary>
Public Class frmMain
    ''' <summary>
    ''' Every handler reuses this one view, so each must clear RowFilter when done, or later indexed
    ''' reads see only the leftover subset; rows are only ever appended, so idx always equals the
    ''' row's position in Table.Rows.
    ''' </summary>
    Dim vdgView As System.Data.DataView             ' 검색된 자료를 보관
    Dim vSaveOk As Boolean
    Dim vMouseX, vMouseY As Single                  ' 레지스트리 트리뷰 마우스 클릭 좌표
    ''' <summary>
    ''' Ordinal of the match to show among the rows passing the search filter: Find sets it to 0,
    ''' Find Next adds 1, and it returns to 0 when the matches run out.
    ''' </summary>
    Dim vFindint As Integer
    Dim vFind As String                             ' 값이 있을때 Find 값
    ''' <summary>
    ''' Subtree under which subFinding looks up nodes; it is the root when nothing below the root is
    ''' selected.
    ''' </summary>
    Dim vFindNode As TreeNode
    ''' <summary>
    ''' Node last given the WhiteSmoke selection colour, reset to White when another node is
    ''' selected.
    ''' </summary>
    Dim vPrevNode As TreeNode

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing enables Timer1 on mdiMain, the same step the load failure path takes.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim vOk As Boolean
        Dim vPos As Point
        ' Centres the form within mdiMain's size, e.g. parent 1000x800 and form 600x400 give (200,
        ' 200).
        vPos = New Point(Math.Round((mdiMain.Width - Me.Width) / 2, 0), Math.Round((mdiMain.Height - Me.Height) / 2, 0))
        Me.MdiParent = mdiMain
        Me.Location = vPos
        Me.Cursor = Cursors.WaitCursor
        vOk = funOpenExamInfo()
        Me.Cursor = Cursors.Default
        If vOk = False Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "오류")
            ' On failure the form stays open but empty, and mdiMain's Timer1 is enabled as in
            ' FormClosing.
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If
    End Sub

    ' 시험에 대한 정보 가져오기
    Private Function funOpenExamInfo() As Boolean
        ' vCnt counts resource lines, and vRCnt first counts table rows, then the number of key
        ' rows after filtering.
        Dim i, vCnt, vRCnt As Integer
        Dim vOk As Boolean = False
        Dim vStr As String
        Dim vSTab As String

        Dim vreg() As String

        ' 레지스트리 데이터 가져오기
        vStr = My.Resources.resregistry.registry
        ' One key path per CRLF-separated line; blank lines, including any after a trailing CRLF,
        ' are skipped below.
        vreg = Split(vStr, vbCrLf)

        vCnt = vreg.Length

        '기본 정보 구조 만들기
        vdgView = New System.Data.DataView
        ' HKind and HData hold display strings; HNew is the state flag read by every filter in the
        ' form (0 loaded, 1 new, 2 changed, -1 deleted).
        Dim vTab As New DataTable("reg")
        vTab.Columns.Add("idx", System.Type.GetType("System.Int32"))        ' 데이터 찾기위한 색인
        vTab.Columns.Add("HKey", System.Type.GetType("System.Int32"))       ' 디렉토리인지(1) 데이터인지(0) 인지 구분
        vTab.Columns.Add("HDir")                                            ' 폴더
        vTab.Columns.Add("HName")                                           ' 데이터 이름
        vTab.Columns.Add("HKind")
        vTab.Columns.Add("HData")
        vTab.Columns.Add("HNew", System.Type.GetType("System.Int32"))

        vdgView.Table = vTab

        vRCnt = 0
        Try

            ' Each line adds two rows, so line "HKEY_CURRENT_USER\Software" gives idx 0, a key row
            ' with HName "Software", and idx 1, its default value row with HName "(기본값)", REG_SZ
            ' and the unset text.
            For i = 0 To vCnt - 1
                vSTab = vreg(i)
                If vSTab = "" Then
                    Continue For
                End If
                vdgView.Table.Rows.Add()
                vdgView.Table.Rows(vRCnt).Item("idx") = vRCnt
                vdgView.Table.Rows(vRCnt).Item("HKey") = 1
                vdgView.Table.Rows(vRCnt).Item("HDir") = vSTab
                ' InStrRev finds the last backslash, so HName is the final path segment; a path
                ' with no backslash keeps the whole string.
                vdgView.Table.Rows(vRCnt).Item("Hname") = Mid$(vSTab, InStrRev(vSTab, "\") + 1)
                vdgView.Table.Rows(vRCnt).Item("HKind") = ""
                vdgView.Table.Rows(vRCnt).Item("HData") = ""
                vdgView.Table.Rows(vRCnt).Item("HNew") = 0
                vRCnt += 1
                vdgView.Table.Rows.Add()
                vdgView.Table.Rows(vRCnt).Item("idx") = vRCnt
                vdgView.Table.Rows(vRCnt).Item("HKey") = 0
                vdgView.Table.Rows(vRCnt).Item("HDir") = vSTab
                vdgView.Table.Rows(vRCnt).Item("Hname") = "(기본값)"
                vdgView.Table.Rows(vRCnt).Item("HKind") = "REG_SZ"
                vdgView.Table.Rows(vRCnt).Item("HData") = "(값 설정 안 됨)"
                vdgView.Table.Rows(vRCnt).Item("HNew") = 0
                vRCnt += 1
            Next

            ' The root node's label "컴퓨터" becomes the leading "컴퓨터\" of every FullPath, which is
            ' why handlers strip that text before comparing with HDir.
            tvLeft.Nodes.Clear()

            '기본 루트 노드 생성
            Dim vNode As New TreeNode("컴퓨터", 0, 0)
            vNode.Name = "컴퓨터"
            vNode.Tag = "0"
            tvLeft.Nodes.Add(vNode)

            ' Only key rows build the tree; their order in the view decides which row's idx each
            ' shared parent node receives in subNodeAdd.
            vdgView.RowFilter = "HKey=1"
            vRCnt = vdgView.Count
            If vRCnt > 0 Then
                For i = 0 To vRCnt - 1
                    vStr = vdgView(i).Item("Hdir").ToString
                    If vStr <> "" Then
                        ' A trailing backslash would leave an empty last segment after Split, and
                        ' subNodeAdd would then add a node with a blank label.
                        If Microsoft.VisualBasic.Right(vStr, 1) = "\" Then
                            vStr = Microsoft.VisualBasic.Left(vStr, Len(vStr) - 1)
                        End If
                        subNodeAdd(vStr, CStr(vdgView(i).Item("idx").ToString), vNode)
                    End If
                Next

                ' Success means only that at least one key row was loaded.
                vOk = True
            Else
                vOk = False
            End If
            vPrevNode = vNode

            vdgView.RowFilter = ""
            For i = 0 To tvLeft.Nodes.Count - 1
                tvLeft.Nodes(i).Expand()
            Next
        Catch exp As Exception
        End Try
        funOpenExamInfo = vOk
    End Function

    '트리 아래 노드 추가
    Private Sub subNodeAdd(ByVal vStr As String, ByVal vid As String, ByVal vPNode As TreeNode)
        Dim tn() As TreeNode
        Dim vTree() As String
        Dim vNode As TreeNode = Nothing
        Dim vTStr As String
        Dim vSCnt As Integer
        Dim i As Integer
        Dim vOk As Boolean

        If vStr = "" Then
            Exit Sub
        End If

        vOk = False
        vTree = Split(vStr, "\")

        Try
            ' Nodes are matched by Name among direct children only; Name is set equal to the
            ' label, so an existing segment is reused rather than duplicated.
            tn = vPNode.Nodes.Find(vTree(0), False)
            If tn.Length < 1 Then
                vNode = New TreeNode(vTree(0), 1, 1)
                vNode.Name = vTree(0)
                vNode.Tag = vid
                vPNode.Nodes.Add(vNode)
            Else
                vNode = tn(0)
            End If
            If vTree.Length > 1 Then
                ' 하위 노드에 대한 생성
                vTStr = Mid(vStr, InStr(vStr, "\") + 1)
                subNodeAdd(vTStr, vid, vNode)
            End If

        Catch exp As Exception
            MsgBox(exp.Message.ToString)
        End Try
    End Sub

    ' 왼쪽 트리뷰 데이터 변경 이벤트
    Private Sub tvLeft_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles tvLeft.AfterLabelEdit
        Dim vlbl As String
        Dim vTNode As TreeNode
        Dim vNode As TreeNode
        Dim i, vCnt As Integer
        Dim vDirOld, vDirNew, vDirs() As String
        Dim vkey As Integer
        ' Esc, or the name left unchanged, gives no label: nothing to rename.
        If IsNothing(e.Label) Then
            tvLeft.LabelEdit = False
            Exit Sub
        End If
        vlbl = e.Label
        ' An empty label cancels the edit so the node keeps its old text.
        If String.IsNullOrEmpty(vlbl) Then
            e.CancelEdit = True
            tvLeft.LabelEdit = False
            Exit Sub
        End If
        ' Duplicate check is among siblings only; the Tag comparison lets the node match its own
        ' entry without being treated as a clash.
        Dim vOText As String = e.Node.Text
        vTNode = e.Node.Parent
        vCnt = vTNode.Nodes.Count
        For i = 0 To vCnt - 1
            If vTNode.Nodes(i).Text = vlbl And vTNode.Nodes(i).Tag <> e.Node.Tag Then
                MsgBox("레지스트리 편집기에서 " + vlbl + "의 이름을 바꿀 수 없습니다. 지정한 키 이름이 이미 있습니다. 다른 이름을 입력하고 다시 하십시오.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "키 이름 바꾸기 오류")
                e.CancelEdit = True
                tvLeft.LabelEdit = False
                Exit Sub
            End If
        Next
        ' Name must follow the label because subNodeAdd and subFinding look nodes up with
        ' Nodes.Find, which matches Name, not Text.
        e.Node.Name = vlbl
        vNode = e.Node
        Me.Cursor = Cursors.WaitCursor
        vkey = Val(e.Node.Tag)
        ' Inside AfterLabelEdit the node still shows its old text, since the new label is applied
        ' only after the handler returns, so this path and every child FullPath still use the old
        ' name.
        vDirOld = Replace(e.Node.FullPath, "컴퓨터\", "")

        vDirs = Split(vDirOld, "\")
        ' Only the last segment changes: "HKEY_CURRENT_USER\Software\Old" renamed "New" becomes
        ' "HKEY_CURRENT_USER\Software\New".
        vDirs(vDirs.Length - 1) = vlbl

        vdgView.RowFilter = "Hdir='" & Replace(vDirOld, "'", "''") & "' and HNew>=0"
        vCnt = vdgView.Count
        If vCnt > 0 Then
            ' Always reads Item(0): rewriting HDir moves the row out of the filter, so the next
            ' matching row moves up to position 0.
            For i = 0 To vCnt - 1
                ' Only the key row takes the new name; value rows under this key keep their own
                ' names and just move to the new path.
                If vdgView.Item(0).Item("HKey") = 1 Then
                    vdgView.Item(0).Item("HName") = vlbl
                End If
                vdgView.Item(0).Item("HNew") = 2
                vdgView.Item(0).Item("HDir") = Join(vDirs, "\")
            Next
        End If
        vdgView.RowFilter = ""

        ' Child keys and their values carry the old path as a prefix in HDir, so they are
        ' rewritten recursively as well.
        subNodeRename(e.Node, vlbl, Join(vDirs, "\"), vDirOld)

        tvLeft.LabelEdit = False
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Recursively rewrites HDir for every descendant key's rows, marking them changed; vDirOld and
    ''' vDirNew stay the renamed key's paths at every depth.
    ''' </summary>
    Private Sub subNodeRename(ByVal vNode As TreeNode, ByVal vLabel As String, ByVal vDirNew As String, ByVal vDirOld As String)
        Dim i, j As Integer
        Dim vkey As Integer
        Dim vOKey, vNKey As String
        Dim vCnt As Integer
        ' The For bound is evaluated once, so reusing vCnt inside the loop for the filtered count
        ' does not change how many children are visited.
        vCnt = vNode.Nodes.Count()

        If vCnt <= 0 Then
            Exit Sub
        End If

        For i = 0 To vCnt - 1
            vkey = Val(vNode.Nodes(i).Tag)
            vOKey = Replace(vNode.Nodes(i).FullPath, "컴퓨터\", "")
            ' Swaps the renamed prefix, e.g. "HKU\Old\Sub" becomes "HKU\New\Sub" when vDirOld is
            ' "HKU\Old"; the trailing backslash keeps "HKU\Older" from matching.
            vNKey = Replace(vOKey, vDirOld & "\", vDirNew & "\")
            vdgView.RowFilter = "Hdir='" & Replace(vOKey, "'", "''") & "' and HNew>=0"
            vCnt = vdgView.Count
            If vCnt > 0 Then
                For j = 0 To vCnt - 1
                    ' As in the caller, Item(0) works because each HDir rewrite removes the row
                    ' from the filter.
                    vdgView.Item(0).Item("HNew") = 2
                    vdgView.Item(0).Item("HDir") = vNKey
                Next
            End If
            vdgView.RowFilter = ""
            If vNode.Nodes(i).Nodes.Count > 0 Then
                subNodeRename(vNode.Nodes(i), vLabel, vDirNew, vDirOld)
            End If
        Next
    End Sub

    '트리 선택
    Private Sub tvLeft_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        Dim dir, ndir As String
        Dim vItem() As String
        Dim vcnt, idir, i As Integer
        Me.Cursor = Cursors.WaitCursor
        dir = Replace(e.Node.FullPath, "컴퓨터\", "")
        ndir = CStr(0)
        If tvLeft.SelectedNode.Index < 0 Then
            ' 선택 값이 없을 경우
        Else
            ReDim vItem(2)
            If Not IsNothing(vPrevNode) Then
                vPrevNode.BackColor = Color.White
            End If
            vPrevNode = e.Node
            ' The previously selected node goes back to White and the new one is tinted, so only
            ' one node is highlighted at a time.
            e.Node.BackColor = Color.WhiteSmoke

            ' Image index 2 marks the string kinds (REG_SZ, REG_MULTI_SZ, REG_EXPAND_SZ) and 3
            ' every other kind.
            idir = 3

            vdgView.RowFilter = "HKey=0 and Hdir='" & Replace(dir, "'", "''") & "' and Hnew >= 0"
            vcnt = vdgView.Count
            lvEx.Items.Clear()
            If vcnt > 0 Then
                For i = 0 To vcnt - 1
                    ndir = vdgView(i).Item("HKind").ToString
                    If ndir = "REG_SZ" Or ndir = "REG_MULTI_SZ" Or ndir = "REG_EXPAND_SZ" Then
                        idir = 2
                    Else
                        idir = 3
                    End If
                    vItem(0) = vdgView(i).Item("Hname").ToString
                    vItem(1) = vdgView(i).Item("HKind").ToString
                    vItem(2) = vdgView(i).Item("HData").ToString
                    Dim vLV As New ListViewItem(vItem, idir)
                    lvEx.Items.Add(vLV)
                    ' Tag carries the row idx that later edits, renames and deletes filter on, and
                    ' ToolTipText carries the key path without the root label.
                    lvEx.Items(i).Tag = vdgView(i).Item("idx").ToString
                    lvEx.Items(i).ToolTipText = dir
                Next
            End If
            vdgView.RowFilter = ""
        End If

        stateMain.Items("statText").Text = e.Node.FullPath

        ' Level 0 is the root and level 1 the top segments of the loaded paths; only deeper keys
        ' can be deleted or renamed.
        If e.Node.Level > 1 Then
            mnuEditDel.Enabled = True
            mnuEditRename.Enabled = True
            kmnuDel.Enabled = True
            kmnuRename.Enabled = True
        Else
            mnuEditDel.Enabled = False
            mnuEditRename.Enabled = False
            kmnuDel.Enabled = False
            kmnuRename.Enabled = False
        End If
        ' Value edit commands are hidden while the tree has the selection, and lvEx_MouseUp shows
        ' them again.
        mnuEditEdit.Visible = False
        mnuEditEdit2.Visible = False
        toolB1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The press position is kept because NodeMouseClick uses it to place the key context menu.
    ''' </summary>
    Private Sub tvLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvLeft.MouseDown
        vMouseX = e.X
        vMouseY = e.Y
    End Sub

    ' 트리뷰 클릭 시 마우스 오른쪽 키
    Private Sub tvLeft_NodeMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If tvLeft.Nodes.Count > 0 Then
                ' A right click selects the node first, which triggers AfterSelect, so the list
                ' matches the key the menu acts on.
                tvLeft.SelectedNode = e.Node
                If Not IsNothing(tvLeft.SelectedNode) Then
                    ' The root gets no context menu.
                    If tvLeft.SelectedNode.Level > 0 Then
                        kmenu.Show(tvLeft, New Point(vMouseX, vMouseY))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    Private Sub lvEx_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles lvEx.AfterLabelEdit
        Dim i, vCnt As Integer
        Dim vlbl As String
        Dim vOText As String
        Dim vkey As Integer
        ' A Nothing label (edit cancelled or left unchanged) only switches label editing off
        ' again.
        If IsNothing(e.Label) Then
            lvEx.LabelEdit = False
            Exit Sub
        End If
        vlbl = e.Label
        If String.IsNullOrEmpty(vlbl) Then
            e.CancelEdit = True
            lvEx.LabelEdit = False
            Exit Sub
        End If
        vCnt = lvEx.Items.Count
        ' 같은 이름이 있으면 return
        For i = 0 To vCnt - 1
            ' Names only need to be unique among the values shown for this key; the Tag comparison
            ' skips the item being edited.
            If lvEx.Items(i).Text = vlbl And lvEx.Items(i).Tag <> lvEx.Items(e.Item).Tag Then
                MsgBox("레지스트리 편집기에서 " + vlbl + "의 이름을 바꿀 수 없습니다. 지정한 값의 이름이 이미 있습니다. 다른 이름을 입력하고 다시 하십시오.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "키 이름 바꾸기 오류")
                e.CancelEdit = True
                lvEx.LabelEdit = False
                Exit Sub
            End If
        Next
        vkey = lvEx.Items(e.Item).Tag
        ' ToolTipText holds the path with the root label when set by subNewValue and without it
        ' when set by AfterSelect, so the Replace yields the plain path in both cases.
        vOText = Replace(lvEx.Items(e.Item).ToolTipText, "컴퓨터\", "")

        ' Filtering on idx together with HDir and HKey=0 confines the rename to this value row of
        ' this key.
        vdgView.RowFilter = "idx=" & vkey & " and Hdir='" & Replace(vOText, "'", "''") & "' and HKey=0"
        If vdgView.Count > 0 Then
            vdgView.Item(0).Item("HName") = vlbl
            vdgView.Item(0).Item("HNew") = 2
        End If
        vdgView.RowFilter = ""

        lvEx.LabelEdit = False
    End Sub

    ' 리스트뷰 클릭 시 데이터 수정 화면으로 이동
    Private Sub lvEx_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvEx.MouseDoubleClick
        ' A double click behaves exactly like the Modify menu command.
        mnuEditEdit_Click(Nothing, Nothing)
    End Sub

    ' 리스트뷰 마우스 클릭 시 오른쪽 팝업
    Private Sub lvEx_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvEx.MouseUp
        ' Shows the value edit commands that AfterSelect hides; whether they are enabled depends
        ' on whether an item is selected.
        mnuEditEdit.Visible = True
        mnuEditEdit2.Visible = True
        toolB1.Visible = True
        If lvEx.SelectedItems.Count > 0 Then
            mnuEditDel.Enabled = True
            mnuEditRename.Enabled = True
            mnuEditEdit.Enabled = True
            mnuEditEdit2.Enabled = True
            ' (기본값)에 해당하면 이름 바꾸기 불가
            If lvEx.SelectedItems(0).Text = "(기본값)" Then
                mnuEditRename.Enabled = False
                cmnuRename.Enabled = False
            Else
                mnuEditRename.Enabled = True
                cmnuRename.Enabled = True
            End If
            ' 알림 메뉴
            If e.Button = Windows.Forms.MouseButtons.Right Then
                ' With a value selected a right click shows cmenu; on empty space it shows dmenu
                ' instead.
                dmenu.Hide()
                cmenu.Show(sender, e.Location)
            End If
        Else
            mnuEditDel.Enabled = False
            mnuEditRename.Enabled = False
            mnuEditEdit.Enabled = False
            mnuEditEdit2.Enabled = False
            If e.Button = Windows.Forms.MouseButtons.Right Then
                dmenu.Show(sender, e.Location)
            End If
        End If
    End Sub

    ' 리스트 뷰 데이터 선택 이벤트
    Private Sub lvEx_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvEx.SelectedIndexChanged
        If lvEx.SelectedItems.Count < 1 Then
            Exit Sub
        End If
    End Sub

    ' 데이터 수정
    Private Sub mnuEditEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditEdit.Click, cmnuEdit.Click, mnuEditEdit2.Click
        Dim vType As String
        Dim vSel As Int32
        Dim vkey As Integer
        Dim vResult As DialogResult
        If lvEx.Items.Count < 1 Then
            Exit Sub
        End If
        If lvEx.SelectedItems.Count < 1 Then
            Exit Sub
        End If
        ' Tag holds the row idx as set by AfterSelect or subNewValue.
        vSel = lvEx.SelectedItems(0).Index
        vkey = lvEx.SelectedItems(0).Tag
        vType = lvEx.SelectedItems(0).SubItems(1).Text
        ' 이진 데이터 수정 too opens the editor of the value's kind, so its data stays in that kind.
        ' pRow and pidx pass the selected list position and idx to the edit dialogs.
        pRow = vSel
        pidx = vkey
        ' Kinds not listed, such as REG_EXPAND_SZ, open frmEdit6.
        Select Case vType
            Case "REG_SZ"
                vResult = frmEdit1.ShowDialog(Me)
            Case "REG_BINARY"
                vResult = frmEdit2.ShowDialog(Me)
            Case "REG_DWORD"
                vResult = frmEdit3.ShowDialog(Me)
            Case "REG_QWORD"
                vResult = frmEdit4.ShowDialog(Me)
            Case "REG_MULTI_SZ"
                vResult = frmEdit5.ShowDialog(Me)
            Case Else
                vResult = frmEdit6.ShowDialog(Me)
        End Select
        ' The new data is read back from the list item's third column, so it reaches the table
        ' only if the dialog has written it there.
        If vResult = Windows.Forms.DialogResult.OK Or vResult = Windows.Forms.DialogResult.Yes Then
            vdgView.RowFilter = "idx=" & CStr(vkey)
            If vdgView.Count > 0 Then
                vdgView.Item(0).Item("HData") = lvEx.SelectedItems(0).SubItems(2).Text
                vdgView.Item(0).Item("HNew") = 2
            End If
            vdgView.RowFilter = ""
        End If
    End Sub

    ' 키 새로 만들기
    Private Sub mnuEditNewKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewKey.Click, kmnuNewKey.Click, dmnuNewKey.Click
        Dim vSel, vParant As TreeNode
        Dim i As Integer
        Dim vpos As Integer
        Dim vcline, pmax, vParantCnt As Integer
        Dim vlbl As String
        Dim vkey As Integer

        Dim vNode As TreeNode
        vkey = 1

        ' Needs a key at level 2 or deeper, the same rule that enables delete and rename in
        ' AfterSelect.
        If IsNothing(tvLeft.SelectedNode) OrElse tvLeft.SelectedNode.Index < 0 Then
            ' 선택 값이 없을 경우
            Exit Sub
        End If

        If tvLeft.SelectedNode.Level <= 1 Then
            Exit Sub
        End If

        vlbl = "새 키 #"
        vpos = 0
        pmax = 0
        ' 추가될 부모 폴더
        vParant = tvLeft.SelectedNode
        vParantCnt = vParant.Nodes.Count
        If vParantCnt > 0 Then
            ' Finds the highest number after "새 키 #" among the children: "새 키 #1" and "새 키 #3"
            ' give pmax 3 and a new name "새 키 #4". Val of a non-numeric remainder is 0, so such
            ' names are ignored.
            For i = 0 To vParantCnt - 1
                If InStr(vParant.Nodes.Item(i).Text, vlbl) > 0 Then
                    vpos = Val(Trim(Replace(vParant.Nodes.Item(i).Text, vlbl, "")))
                    If vpos > pmax Then
                        pmax = vpos
                    End If
                End If
            Next
        End If

        If pmax = 0 Then
            vpos = 1
        Else
            vpos = pmax + 1
        End If
        vlbl = vlbl & CStr(vpos)
        ' Appending keeps idx equal to the row position (count minus one); like loading, it adds a
        ' key row and a default value row, but with HNew 1.
        vdgView.Table.Rows.Add()
        vcline = vdgView.Table.Rows.Count
        vdgView.Table.Rows(vcline - 1).Item("idx") = vcline - 1
        vdgView.Table.Rows(vcline - 1).Item("HKey") = 1
        vdgView.Table.Rows(vcline - 1).Item("HDir") = Replace(vParant.FullPath, "컴퓨터\", "") & "\" & vlbl
        vdgView.Table.Rows(vcline - 1).Item("Hname") = vlbl
        vdgView.Table.Rows(vcline - 1).Item("HKind") = ""
        vdgView.Table.Rows(vcline - 1).Item("HData") = ""
        vdgView.Table.Rows(vcline - 1).Item("HNew") = 1

        vNode = New TreeNode(vlbl, 1, 1)
        vNode.Name = vlbl
        ' Tag holds the new key row's idx, as nodes built at load time do.
        vNode.Tag = vcline - 1
        vParant.Nodes.Add(vNode)

        vdgView.Table.Rows.Add()
        vcline = vdgView.Table.Rows.Count
        vdgView.Table.Rows(vcline - 1).Item("idx") = vcline - 1
        vdgView.Table.Rows(vcline - 1).Item("HKey") = 0
        vdgView.Table.Rows(vcline - 1).Item("HDir") = Replace(vParant.FullPath, "컴퓨터\", "") & "\" & vlbl
        vdgView.Table.Rows(vcline - 1).Item("Hname") = "(기본값)"
        vdgView.Table.Rows(vcline - 1).Item("HKind") = "REG_SZ"
        vdgView.Table.Rows(vcline - 1).Item("HData") = "(값 설정 안 됨)"
        vdgView.Table.Rows(vcline - 1).Item("HNew") = 1

        vParant.Expand()
        ' Selecting the new node triggers AfterSelect, so the list shows its default value at
        ' once.
        tvLeft.SelectedNode = vNode
    End Sub

    ' 이름 바꾸기
    Private Sub mnuEditRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditRename.Click
        Dim vIsOk As Boolean = False
        ' A selected list item other than the default value is renamed in place; otherwise the
        ' rename goes to the selected tree key.
        If lvEx.Items.Count > 0 And lvEx.SelectedItems.Count > 0 Then
            If lvEx.SelectedItems(0).Text <> "(기본값)" Then
                cmnuRename_Click(Nothing, Nothing)
                vIsOk = True
            End If
        End If
        If vIsOk = False Then
            kmnuRename_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub kmnuRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kmnuRename.Click
        If Not IsNothing(tvLeft.SelectedNode) Then
            ' LabelEdit is switched on only for this edit, and AfterLabelEdit turns it off again
            ' whatever the outcome.
            tvLeft.LabelEdit = True
            tvLeft.SelectedNode.BeginEdit()
        End If
    End Sub
    Private Sub cmnuRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuRename.Click
        Dim vSel As Integer
        If lvEx.Items.Count > 0 And lvEx.SelectedItems.Count > 0 Then
            ' The default value entry can never be renamed, whichever menu calls this.
            If lvEx.SelectedItems(0).Text <> "(기본값)" Then
                vSel = lvEx.SelectedItems(0).Index
                lvEx.LabelEdit = True
                lvEx.SelectedItems(0).BeginEdit()
            End If
        End If
    End Sub

    ' 삭제
    Private Sub mnuEditDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditDel.Click
        Dim vIsOk As Boolean = False
        ' A selected list value takes priority; with none, the selected tree key is deleted.
        If lvEx.Items.Count > 0 And lvEx.SelectedItems.Count > 0 Then
            cmnuDel_Click(Nothing, Nothing)
            vIsOk = True
        End If
        If vIsOk = False Then
            kmnuDel_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub cmnuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmnuDel.Click
        Dim vSel As Integer
        Dim vkey As Integer
        Dim vRtnStr As Integer
        If lvEx.Items.Count > 0 And lvEx.SelectedItems.Count > 0 Then
            ' OkOnly adds nothing to YesNo, so the box offers Yes and No.
            vRtnStr = MsgBox("특정 레지스트리 값을 삭제하면 시스템이 불안정해질 수 있습니다. 이 값을 영구적으로 삭제 하시겠습니까?", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly + MsgBoxStyle.YesNo, "값 삭제 확인")
            If vRtnStr = MsgBoxResult.Yes Then
                Dim vOText As String
                vSel = lvEx.SelectedItems(0).Index
                vkey = lvEx.SelectedItems(0).Tag
                vOText = Replace(lvEx.SelectedItems(0).ToolTipText, "컴퓨터\", "")
                vdgView.RowFilter = "idx=" & vkey & " and Hdir='" & Replace(vOText, "'", "''") & "' and HKey=0"
                If vdgView.Count > 0 Then
                    ' The row stays in the table; HNew -1 hides it from every HNew>=0 filter.
                    vdgView.Item(0).Item("HNew") = -1
                End If
                vdgView.RowFilter = ""
                lvEx.SelectedItems(0).Remove()
            End If
        End If
    End Sub
    Private Sub kmnuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kmnuDel.Click
        Dim vResult As Integer
        Me.Cursor = Cursors.WaitCursor
        If Not IsNothing(tvLeft.SelectedNode) Then
            vResult = MsgBox("현재 키 및 모든 하위 키를 영구적으로 지우시겠습니까?", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly + MsgBoxStyle.YesNo, "키 삭제 확인")
            If vResult = MsgBoxResult.Yes Then
                ' Descendant keys are marked first, while the node and its children are still in
                ' the tree.
                subNodeDel(tvLeft.SelectedNode)
                Dim vkey, idir, i As Integer
                Dim dir As String

                vkey = Val(tvLeft.SelectedNode.Tag)
                dir = Replace(tvLeft.SelectedNode.FullPath, "컴퓨터\", "")

                ' The filter has no HNew condition, so rows already marked deleted are simply
                ' marked again; this covers the key row and all its values.
                vdgView.RowFilter = "Hdir='" & Replace(dir, "'", "''") & "'"
                idir = vdgView.Count
                If idir > 0 Then
                    For i = 0 To idir - 1
                        vdgView(i).Item("HNew") = -1
                    Next
                End If
                vdgView.RowFilter = ""
                ' Removing the node drops the whole subtree from the view; the rows remain in the
                ' table, marked -1.
                tvLeft.SelectedNode.Remove()
            End If
        End If
        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' Marks the rows of every descendant key as deleted, depth first; the For bound is evaluated
    ''' once, so reusing vCnt for the filtered count does not cut the loop short.
    ''' </summary>
    Private Sub subNodeDel(ByVal vNode As TreeNode)
        Dim i, j As Integer
        Dim vkey As Integer
        Dim vdir As String
        Dim vCnt As Integer
        vCnt = vNode.Nodes.Count()

        If vCnt <= 0 Then
            Exit Sub
        End If

        For i = 0 To vCnt - 1
            vkey = Val(vNode.Nodes(i).Tag)
            vdir = Replace(vNode.Nodes(i).FullPath, "컴퓨터\", "")

            vdgView.RowFilter = "Hdir='" & Replace(vdir, "'", "''") & "' "
            vCnt = vdgView.Count
            If vCnt > 0 Then
                For j = 0 To vCnt - 1
                    ' Indexing by j is stable here because changing HNew does not move rows out of
                    ' a filter that ignores HNew.
                    vdgView.Item(j).Item("HNew") = -1
                Next
            End If
            vdgView.RowFilter = ""
            If vNode.Nodes(i).Nodes.Count > 0 Then
                subNodeDel(vNode.Nodes(i))
            End If
        Next
    End Sub

    ' 새로운 값 추가
    Private Sub subNewValue(ByVal vType As Integer)
        Dim vSel As TreeNode
        Dim i As Integer
        Dim vpos As Integer
        Dim vcline, pmax As Integer
        Dim vlbl As String
        Dim vItemCnt As Integer
        Dim vMText As String

        Dim vdir As String
        Dim vkind As String
        Dim vdata As String
        Dim vnum As Integer
        Dim vlv As ListViewItem
        Dim vItem(2) As String
        Dim vliNum As Integer

        ' Only a selected node is required; unlike a new key, there is no level check.
        If Not IsNothing(tvLeft.SelectedNode) Then

            vdir = Replace(tvLeft.SelectedNode.FullPath, "컴퓨터\", "")

            vlbl = "새 값 #"
            vpos = 0
            pmax = 0

            vliNum = lvEx.Items.Count
            If vliNum > 0 Then
                For i = 0 To vliNum - 1
                    ' Numbering reads the list as currently shown, which AfterSelect filled for
                    ' the selected key, e.g. "새 값 #2" alone gives "새 값 #3".
                    If InStr(lvEx.Items(i).SubItems(0).Text, vlbl) > 0 Then
                        vpos = Val(Trim(Replace(lvEx.Items(i).SubItems(0).Text, vlbl, "")))
                        If vpos > pmax Then
                            pmax = vpos
                        End If
                    End If
                Next
            End If

            If pmax = 0 Then
                vpos = 1
            Else
                vpos = pmax + 1
            End If
            vlbl = vlbl & vpos

            ' vnum is the list image index, 2 for string kinds and 3 otherwise, matching
            ' AfterSelect.
            Select Case vType
                Case 1
                    vkind = "REG_SZ"
                    vdata = ""
                    vnum = 2
                Case 2
                    vkind = "REG_BINARY"
                    vdata = "(길이가 0인 이진값)"
                    vnum = 3
                Case 3
                    vkind = "REG_DWORD"
                    vdata = "0x00000000 (0)"
                    vnum = 3
                Case 4
                    vkind = "REG_QWORD"
                    vdata = "0x00000000 (0)"
                    vnum = 3
                Case 5
                    vkind = "REG_MULTI_SZ"
                    vdata = ""
                    vnum = 2
                Case Else
                    vkind = "REG_EXPAND_SZ"
                    vdata = ""
                    vnum = 2
            End Select

            ' The row is appended so its idx equals its position, and that idx becomes the new
            ' list item's Tag.
            vdgView.Table.Rows.Add()
            vItemCnt = vdgView.Table.Rows.Count
            vdgView.Table.Rows(vItemCnt - 1).Item("idx") = vItemCnt - 1
            vdgView.Table.Rows(vItemCnt - 1).Item("HKey") = 0
            vdgView.Table.Rows(vItemCnt - 1).Item("HDir") = vdir
            vdgView.Table.Rows(vItemCnt - 1).Item("Hname") = vlbl
            vdgView.Table.Rows(vItemCnt - 1).Item("HKind") = vkind
            vdgView.Table.Rows(vItemCnt - 1).Item("HData") = vdata
            vdgView.Table.Rows(vItemCnt - 1).Item("HNew") = 1

            ReDim vItem(2)
            vItem(0) = vlbl
            vItem(1) = vkind
            vItem(2) = vdata

            vlv = New ListViewItem(vItem, vnum)
            lvEx.Items.Add(vlv)
            lvEx.Items(lvEx.Items.Count - 1).Tag = vItemCnt - 1
            ' The tooltip keeps the root label in the path; the handlers that read it strip "컴퓨터\"
            ' first.
            lvEx.Items(lvEx.Items.Count - 1).ToolTipText = tvLeft.SelectedNode.FullPath

        End If
    End Sub

    Private Sub mnuEditNewType1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewType1.Click, kmnuNewType1.Click, dmnuNewType1.Click
        subNewValue(1)
    End Sub

    Private Sub mnuEditNewType2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewType2.Click, kmnuNewType2.Click, dmnuNewType2.Click
        subNewValue(2)
    End Sub

    Private Sub mnuEditNewType3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewType3.Click, kmnuNewType3.Click, dmnuNewType3.Click
        subNewValue(3)
    End Sub

    Private Sub mnuEditNewType4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewType4.Click, kmnuNewType4.Click, dmnuNewType4.Click
        subNewValue(4)
    End Sub

    Private Sub mnuEditNewType5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewType5.Click, kmnuNewType5.Click, dmnuNewType5.Click
        subNewValue(5)
    End Sub

    Private Sub mnuEditNewType6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditNewType6.Click, kmnuNewType6.Click, dmnuNewType6.Click
        subNewValue(6)
    End Sub

    ' 찾기
    Private Sub mnuEditFind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditFind.Click, kmnuFind.Click
        Dim vTemp As String
        Dim vtemp1 As String
        Dim vtemp2 As String
        Dim vtemp3 As String
        Dim vResult As DialogResult
        vResult = frmFind.ShowDialog(Me)
        If vResult = Windows.Forms.DialogResult.OK Or vResult = Windows.Forms.DialogResult.Yes Then
            If pFindText = "" Then
                Exit Sub
            End If
            Dim vdata(4) As String
            Dim vFText As String = Replace(pFindText, "'", "''")

            ' pFOption(0), (1) and (2) choose key names, value names and data, and pFOption(3)
            ' switches from substring LIKE to exact equality.
            If pFOption(0) = 1 Then
                If pFOption(3) = 1 Then
                    vdata(0) = "(Hkey=1 and Hname='" & vFText & "')"
                Else
                    vdata(0) = "(Hkey=1 and Hname like '%" & vFText & "%')"
                End If
            Else
                vdata(0) = ""
            End If

            If pFOption(1) = 1 Then
                If pFOption(3) = 1 Then
                    vdata(1) = "(Hkey=0 and Hname='" & vFText & "')"
                Else
                    vdata(1) = "(Hkey=0 and Hname like '%" & vFText & "%')"
                End If
            Else
                vdata(1) = ""
            End If

            If pFOption(2) = 1 Then
                If pFOption(3) = 1 Then
                    vdata(2) = "HData='" & vFText & "' "
                Else
                    vdata(2) = "HData like '%" & vFText & "%' "
                End If
            Else
                vdata(2) = ""
            End If

            ' Joins the chosen conditions with "or", e.g. keys and data give "(Hkey=1 and Hname
            ' like '%x%') or HData like '%x%' ".
            If vdata(0) <> "" Then
                If vdata(1) <> "" Then
                    If vdata(2) <> "" Then
                        vdata(3) = vdata(0) & " or " & vdata(1) & " or " & vdata(2)
                    Else
                        vdata(3) = vdata(0) & " or " & vdata(1)
                    End If
                Else
                    vdata(3) = vdata(0)
                End If
            Else
                If vdata(1) <> "" Then
                    If vdata(2) <> "" Then
                        vdata(3) = vdata(1) & " or " & vdata(2)
                    Else
                        vdata(3) = vdata(1)
                    End If
                Else
                    If vdata(2) <> "" Then
                        vdata(3) = vdata(2)
                    Else
                        vdata(3) = ""
                    End If
                End If
            End If

            If vdata(3) <> "" Then
                vdata(3) = "(" & vdata(3) & ") "
            End If

            ' 조건식이 없어도 가능하게
            If Not IsNothing(tvLeft.SelectedNode) Then
                ' A root or missing selection searches the whole tree with no path limit;
                ' otherwise the search covers the selected key's path as a prefix.
                If tvLeft.SelectedNode.Level = 0 Then
                    vFind = ""
                    vFindNode = tvLeft.Nodes(0)
                Else
                    vFindNode = tvLeft.SelectedNode
                    vFind = Replace(tvLeft.SelectedNode.FullPath, "컴퓨터\", "")
                End If
            Else
                vFind = ""
                vFindNode = tvLeft.Nodes(0)
            End If

            If vdata(3) <> "" Then
                If vFind <> "" Then
                    ' E.g. text "Run" over value names, not exact, under
                    ' "HKEY_CURRENT_USER\Software" gives "((Hkey=0 and Hname like '%Run%')) and
                    ' Hdir like 'HKEY_CURRENT_USER\Software%' and HNew>=0".
                    vdata(3) = vdata(3) & " and Hdir like '" & Replace(vFind, "'", "''") & "%'"
                End If
                vFind = vdata(3) & " and HNew>=0"
            End If

            ' A new search always starts from the first match.
            vFindint = 0
            subFinding(vFind, vFindNode)
        End If
    End Sub
    ' 다음 찾기
    Private Sub mnuEditFindNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuEditFindNext.Click
        If pFindText = "" And vFind = "" Then
            Exit Sub
        End If
        ' Shows the next row of the same filter, with vFind and vFindNode unchanged since the last
        ' Find.
        vFindint = vFindint + 1
        subFinding(vFind, vFindNode)
    End Sub
    ''' <summary>
    ''' Applies the filter to a copy of the table and shows only match number vFindint: the final
    ''' Exit For makes the loop run a single pass. A key match selects its tree node; a value match
    ''' selects its key node, then the list item. When vFindint reaches the match count, the search
    ''' state is cleared and a completion message appears.
    ''' </summary>
    Private Sub subFinding(ByVal vTemp As String, ByVal vFindNode As TreeNode)
        Dim i, min, vCnt As Integer
        Dim vRCnt, vRCnt1 As Integer     ' 검색된 건수
        Dim vView As System.Data.DataView ' 검색된 데이터
        Dim vData As String
        Dim arr() As String
        Dim vNode() As TreeNode
        min = vFindint
        Me.Cursor = Cursors.WaitCursor
        vView = New System.Data.DataView
        ' Copying the table leaves the shared vdgView and its RowFilter untouched while the search
        ' runs.
        vView.Table = vdgView.Table.Copy
        If vTemp <> "" Then
            vView.RowFilter = vTemp

            vRCnt = vView.Count
            If vRCnt > 0 And vFindint < vRCnt Then
                min = vFindint
                For i = min To vRCnt - 1
                    vFindint = i
                    If vView(i).Item("HKey") = 1 Then   ' 폴더에 해당한다.
                        ' Nodes.Find with True searches all descendants by Name, so two keys with
                        ' the same name can both be returned; the Tag check picks the one whose
                        ' idx matches the row.
                        vNode = vFindNode.Nodes.Find(vView(i).Item("HName").ToString, True)
                        vRCnt1 = vNode.Length
                        If vRCnt1 > 0 Then
                            For j = 0 To vRCnt1 - 1
                                If vNode(j).Tag = vView(i).Item("idx").ToString Then
                                    tvLeft.Select()
                                    tvLeft.SelectedNode = vNode(j)
                                    tvLeft.SelectedNode.Expand()
                                    Exit For
                                End If
                            Next
                        Else
                            Exit For
                        End If
                    Else
                        vData = vView(i).Item("HDir").ToString
                        arr = Split(vData, "\")
                        ' The value's key node is looked up by the last segment of its path, then
                        ' confirmed by comparing the full path.
                        vNode = vFindNode.Nodes.Find(arr(arr.Length - 1), True)
                        vRCnt1 = vNode.Length
                        If vRCnt1 > 0 Then
                            For j = 0 To vRCnt1 - 1
                                If Replace(vNode(j).FullPath, "컴퓨터\", "") = vView(i).Item("HDir").ToString Then
                                    tvLeft.SelectedNode = vNode(j)
                                    tvLeft.SelectedNode.Expand()
                                    Exit For
                                End If
                            Next
                        Else
                            ' If no node has that name, the search root is selected instead.
                            tvLeft.SelectedNode = vFindNode
                            tvLeft.SelectedNode.Expand()
                        End If
                        ' The list is scanned only after the tree selection, because selecting a
                        ' node triggers AfterSelect, which rebuilds lvEx.
                        lvEx.Select()
                        For j = 0 To lvEx.Items.Count - 1
                            If lvEx.Items(j).Tag = vView(i).Item("idx") Then
                                lvEx.Items(j).Selected = True
                                Exit For
                            End If
                        Next
                    End If
                    Exit For
                Next
            Else
                vFindint = 0
                pFindText = ""
                vFind = ""
                MsgBox("레지스트리에서 검색을 마쳤습니다.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "레지스트리 편집기")
            End If

            vView.RowFilter = ""
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub tvLeft_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvLeft.GotFocus
        ' While the tree has focus the selected node drops its own colour and uses the control's
        ' default selection look.
        If Not IsNothing(tvLeft.SelectedNode) Then
            tvLeft.SelectedNode.BackColor = Color.Empty
        End If
    End Sub

    Private Sub tvLeft_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvLeft.LostFocus
        If Not IsNothing(tvLeft.SelectedNode) Then
            ' When focus moves away, for example to the list, the selected node stays visible in
            ' light grey.
            tvLeft.SelectedNode.BackColor = Color.LightGray
        End If
    End Sub
End Class
