Partial Class frmMain
    Inherits System.Windows.Forms.Form

    '############################################################
    '## Form 이벤트 처리 (OK)
    '############################################################

    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing always turns the main window's Timer1 back on, whether or not the data load
        ' succeeded.
        mdiMain.Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Centres the form in the main window, attaches it as an MDI child and loads its data. On a
    ''' failed load it warns the user and restarts the main timer.
    ''' </summary>
    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles Me.Load

        ' The centre offset is half the size difference, e.g. a 1024-wide main window and a
        ' 600-wide form give (1024 - 600) / 2 = 212. Math.Round rounds halves to even, so 105.5
        ' becomes 106 and 106.5 also becomes 106. A form larger than the main window gets a
        ' negative offset.
        Dim bRtn As Boolean : Dim pos As System.Drawing.Point

        '창 화면 중앙앙에 위치

        pos = New System.Drawing.Point(CInt(Math.Round((mdiMain.Width - Me.Width) / 2, 0)), CInt(Math.Round((mdiMain.Height - Me.Height) / 2, 0)))

        '부모를 연결
        Me.MdiParent = mdiMain

        ' This is applied after MdiParent is set, so pos is taken relative to the main window's
        ' MDI client area.
        Me.Location = pos

        '데이터 조회
        bRtn = funOpenExamInfo() : If bRtn = False Then
            ' The user only sees a fixed error message; the failure reason from funOpenExamInfo is
            ' not shown.
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            ' The timer is restarted before leaving, because the form stays open after a failed
            ' load.
            mdiMain.Timer1.Enabled = True  '최초 이므로 타이머 이벤트를 작동시킨다
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' 범위, 필터, 예약을 담는 dhcp 테이블을 vdgView 뒤에 만들고 IPv4 노드를 선택한다.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        ' Stays False unless the tree step below finishes without throwing.
        Dim vReturn As Boolean = False
        ' The table begins with columns only and no rows; rows appear only when other code adds
        ' them to vdgView.Table.
        Dim vDataTable As New DataTable("dhcp")

        ' vdgView is the form-wide view that funRow, subRowDel and the list builders all filter
        ' and then reset, so it must exist before any of them runs.
        vdgView = New DataView
        ' idx is the only typed column (Int32), so filters such as "idx=3" compare numbers; a tree
        ' node's Name carries this value as text.
        vDataTable.Columns.Add("idx", Type.GetType("System.Int32"))
        ' These 23 names are added without a type, so each becomes a String column. List-valued
        ' fields such as IP3, IP4 and DNSIP hold several entries joined by "|".
        For Each vCol As String In {"Part", "Kind", "Name", "Help", "IP1", "IP2", "IP3", "IP4", "IPLen", "Subnet", "SubnetLen", "Datelent", _
                                    "Gateway", "DNSParent", "DNSServer", "DNSIP", "WinsServer", "WinsIP", "State", "Value1", "Value2", "Value3", "Value4"}
            vDataTable.Columns.Add(vCol)
        Next
        ' The table is attached only after all its columns exist.
        vdgView.Table = vDataTable
        Try
            ' Nodes(0).Nodes(0).Nodes(0) is a Level-2 node. Setting SelectedNode raises
            ' tvLeft_AfterSelect, which fills the right pane for it. If the tree is not three
            ' levels deep, the indexing throws and the Catch returns False.
            tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0).Nodes(0)
            tvLeft.SelectedNode.Expand()
            vReturn = True
        Catch ex As Exception
            vReturn = False
        End Try
        Return vReturn
    End Function

    '--> idx로 찾은 행 (없으면 Nothing)
    Private Function funRow(ByVal vIdx As String) As DataRow
        ' The result stays Nothing when no row has that idx, so callers that index the result
        ' straight away need the row to exist.
        funRow = Nothing
        ' vIdx is pasted into the filter as a number, e.g. "7" gives "idx=7", which matches the
        ' Int32 column.
        vdgView.RowFilter = "idx=" & vIdx
        If vdgView.Count > 0 Then funRow = vdgView(0).Row
        ' The filter is cleared before returning, because every other user of the shared view
        ' expects to start from the full table.
        vdgView.RowFilter = ""
    End Function

    '--> 행 삭제. 삭제한 행을 테이블에 남겨 두어야 행 수로 매기는 새 idx가 겹치지 않는다.
    '    새로 더한 행은 Delete가 테이블에서 빼 버리므로 그 행만 먼저 확정한다.
    Private Sub subRowDel(ByVal vFilter As String)
        vdgView.RowFilter = vFilter
        ' The view's default row-state filter leaves out deleted rows, so each Delete removes row
        ' 0 from the filtered view and the loop ends once no undeleted row matches.
        Do While vdgView.Count > 0
            vdgView(0).Row.AcceptChanges()
            vdgView(0).Delete()
        Loop
        ' Clearing the filter restores the full view for the next caller.
        vdgView.RowFilter = ""
    End Sub

    Private Sub mnuFileOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOption.Click
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        ' Closing raises frmMain_FormClosing, which re-enables the main timer.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Three menu entries share this handler and show the same notice.
    ''' </summary>
    Private Sub mnuActionHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionHelp.Click, mnuActionNew2.Click, lmenuNew2.Click
        MsgBox("출제 의도상 기능이 제한 됩니다.", MsgBoxStyle.Information, "기능 제한")
    End Sub

    ''' <summary>
    ''' 선택한 노드의 목록(또는 패널)을 오른쪽에 채워 보여 준다.
    ''' </summary>
    Private Sub tvLeft_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        ' Every right-hand panel is listed here, so hiding and undocking them all leaves only the
        ' one chosen below docked to Fill.
        Dim vAll() As Control = {lvLevel2, lvlevel3A, lvLevel3B, lvLevel3C, lvLevel4A, lvLevel4B, lvLevel4D, lvLevel4E, lvLevel5, panSubEtc}
        Dim vShow As Control = Nothing
        ' The handler reads the current selection rather than e, so other handlers can call it
        ' with Nothing to redraw the pane after changing data.
        Dim vNode As TreeNode = tvLeft.SelectedNode
        Dim vRow As DataRow
        Dim vItem As ListViewItem
        Dim i As Integer

        For Each vCtl As Control In vAll
            vCtl.Visible = False
            vCtl.Dock = DockStyle.None
        Next
        If IsNothing(vNode) Then Exit Sub

        If vNode.Level = 2 Then
            '--> 범위 목록
            lvLevel2.Items.Clear()
            For Each vChild As TreeNode In vNode.Nodes
                vItem = lvLevel2.Items.Add(vChild.Text, vChild.ImageIndex)
                vRow = Nothing
                ' Only children with a Tag are looked up, by their Name as idx; untagged children
                ' or missing rows get two blank columns.
                If Not IsNothing(vChild.Tag) Then vRow = funRow(vChild.Name)
                If IsNothing(vRow) Then
                    vItem.SubItems.Add("") : vItem.SubItems.Add("")
                Else
                    vItem.SubItems.Add(vRow("State").ToString) : vItem.SubItems.Add(vRow("Help").ToString)
                End If
            Next
            vShow = lvLevel2
        ElseIf vNode.Level = 3 Then
            ' A Tag marks a scope node; untagged Level-3 nodes go to lvLevel3B or lvLevel3C
            ' depending on their text.
            If Not IsNothing(vNode.Tag) Then
                vShow = lvlevel3A
            ElseIf vNode.Text = "서버 옵션" Then
                vShow = lvLevel3B
            Else
                vShow = lvLevel3C
            End If
            '--> 범위의 내용, 필터 유형
            CType(vShow, ListView).Items.Clear()
            For Each vChild As TreeNode In vNode.Nodes
                CType(vShow, ListView).Items.Add(vChild.Text, vChild.ImageIndex)
            Next
        ElseIf vNode.Level = 4 Then
            Select Case vNode.Text
                Case "주소 풀", "제외"
                    lvLevel4A.Items.Clear()
                    ' Pool and exclusion nodes sit under a scope node, whose Name is the idx of
                    ' the row holding the address fields.
                    vRow = funRow(vNode.Parent.Name)
                    If vNode.Text = "주소 풀" Then
                        vItem = lvLevel4A.Items.Add(vRow("IP1").ToString, vNode.ImageIndex)
                        vItem.SubItems.Add(vRow("IP2").ToString) : vItem.SubItems.Add("주소 범위 배포")
                        ' An empty Tag marks the pool line, so lvList_MouseUp does not offer the
                        ' exclusion menu for it.
                        vItem.Tag = ""
                    End If
                    '--> 제외 범위: IP3(시작)과 IP4(끝)의 같은 자리가 한 범위
                    If vRow("IP3").ToString <> "" Then
                        Dim vIP3() As String = Split(vRow("IP3").ToString, "|")
                        Dim vIP4() As String = Split(vRow("IP4").ToString, "|")
                        ' Entry i of IP3 pairs with entry i of IP4. For example, IP3 "a|b" with
                        ' IP4 "c|d" gives the ranges a–c and b–d.
                        For i = 0 To vIP3.Length - 1
                            vItem = lvLevel4A.Items.Add(vIP3(i), vNode.ImageIndex)
                            vItem.SubItems.Add(vIP4(i)) : vItem.SubItems.Add("배포에서 제외된 IP 주소")
                            ' The Tag is the 1-based position in the lists, so "2" tells
                            ' gmenuDel_Click to remove entry 1 from both.
                            vItem.Tag = CStr(i + 1)
                        Next
                    End If
                    vShow = lvLevel4A
                Case "주소 임대"
                    vShow = lvLevel4B
                Case "범위 옵션"
                    lvLevel4D.Items.Clear()
                    vRow = funRow(vNode.Parent.Name)
                    ' Each pair maps a row column to the option label shown. Only columns with a
                    ' value produce a line.
                    Dim vOpt(,) As String = {{"Gateway", "003 라우터"}, {"DNSIP", "006 DNS 서버"}, {"DNSParent", "015 DNS 도메인 이름"}, {"WinsIP", "044 WINS/NBNS 서버"}}
                    For i = 0 To 3
                        If vRow(vOpt(i, 0)).ToString <> "" Then
                            vItem = lvLevel4D.Items.Add(vOpt(i, 1), vNode.ImageIndex)
                            ' "|" becomes ", " for display, so a DNSIP of "x|y" shows as "x, y".
                            vItem.SubItems.Add("표준") : vItem.SubItems.Add(Replace(vRow(vOpt(i, 0)).ToString, "|", ", ")) : vItem.SubItems.Add("없음")
                            ' The column name is kept so MmenuDel_Click can blank exactly that
                            ' field.
                            vItem.Tag = vOpt(i, 0)
                        End If
                    Next
                    vShow = lvLevel4D
                Case "허용", "거부"
                    lvLevel4E.Items.Clear()
                    ' The filter matches Kind to the node text over the whole table, not to the
                    ' parent node, and is cleared again after the loop.
                    vdgView.RowFilter = "Kind='" & vNode.Text & "'"
                    For i = 0 To vdgView.Count - 1
                        vItem = lvLevel4E.Items.Add(vdgView(i).Item("Name").ToString, vNode.ImageIndex)
                        vItem.SubItems.Add(vdgView(i).Item("Help").ToString)
                        vItem.Tag = vdgView(i).Item("idx").ToString
                    Next
                    vdgView.RowFilter = ""
                    vShow = lvLevel4E
                Case "예약"
                    lvLevel5.Items.Clear()
                    ' A reservation row's Part holds its scope's idx, which is why the parent
                    ' node's Name is used here.
                    vdgView.RowFilter = "Kind='예약' AND Part='" & vNode.Parent.Name & "'"
                    For i = 0 To vdgView.Count - 1
                        vItem = lvLevel5.Items.Add("[" & vdgView(i).Item("IP1").ToString & "] " & vdgView(i).Item("Name").ToString, vNode.ImageIndex)
                        vItem.Tag = vdgView(i).Item("idx").ToString
                    Next
                    vdgView.RowFilter = ""
                    vShow = lvLevel5
                    ' With no reservations, the help panel replaces the empty list.
                    If lvLevel5.Items.Count = 0 Then
                        lblEtcTitle.Text = "예약"
                        lblEtcSub.Text = "예약은 특정 클라이언트가 이 범위에서 언제나 같은 IP 주소를 받도록 보장합니다." & vbCrLf & vbCrLf & _
                            "새 예약을 추가하려면 [예약]을 마우스 오른쪽 단추로 클릭한 다음 [새 예약]을 클릭하십시오."
                        vShow = panSubEtc
                    End If
            End Select
        End If
        If Not IsNothing(vShow) Then
            vShow.Dock = DockStyle.Fill
            vShow.Visible = True
        End If
    End Sub

    '--> 선택한 노드의 바로 가기 메뉴
    Private Function funNodeMenu() As ContextMenuStrip
        Dim vNode As TreeNode = tvLeft.SelectedNode
        funNodeMenu = Nothing
        ' Level-2 nodes get cmenu. Level-3 nodes with a Tag (scopes) get dmenu. Level-4 nodes get
        ' a menu chosen by their text, and any other node gets Nothing.
        If vNode.Level = 2 Then
            funNodeMenu = cmenu
        ElseIf vNode.Level = 3 And Not IsNothing(vNode.Tag) Then
            ' The toggle's caption is recomputed from the row's State each time the menu is built,
            ' so it always offers the opposite of the current state.
            If funRow(vNode.Name)("State").ToString = "활성" Then
                dmenuActive.Text = "비활성화(&E)"
            Else
                dmenuActive.Text = "활성화(&A)"
            End If
            funNodeMenu = dmenu
        ElseIf vNode.Level = 4 Then
            Select Case vNode.Text
                Case "주소 풀" : funNodeMenu = emenu
                Case "허용", "거부" : funNodeMenu = fmenu
                Case "범위 옵션" : funNodeMenu = imenu
                Case "예약" : funNodeMenu = jmenu
            End Select
        End If
    End Function

    Private Sub tvLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvLeft.MouseDown
        ' The press position is stored so NodeMouseClick can open the menu where the button went
        ' down.
        vMouseX = e.X
        vMouseY = e.Y
    End Sub

    Private Sub tvLeft_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            '--> 오른쪽 클릭은 노드를 선택하지 않으므로 먼저 선택한다.
            tvLeft.SelectedNode = e.Node
            Dim vMenu As ContextMenuStrip = funNodeMenu()
            If Not IsNothing(vMenu) Then vMenu.Show(tvLeft, New Point(vMouseX, vMouseY))
        End If
    End Sub

    '--> 목록 항목의 메뉴, 빈 곳이면 노드의 메뉴
    Private Sub lvList_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvLevel4A.MouseUp, lvLevel4D.MouseUp, lvLevel4E.MouseUp, lvLevel5.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' Any list that gets no specific menu falls back to the menu of the selected tree
            ' node.
            Dim vList As ListView = sender
            Dim vMenu As ContextMenuStrip = funNodeMenu()
            If vList.SelectedItems.Count > 0 Then
                If vList Is lvLevel4D Then
                    vMenu = Mmenu
                ElseIf vList Is lvLevel4E Then
                    vMenu = hmenu
                ElseIf vList Is lvLevel5 Then
                    vMenu = kmenu
                ElseIf vList.SelectedItems(0).Tag <> "" Then
                    vMenu = gmenu
                End If
            End If
            If Not IsNothing(vMenu) Then vMenu.Show(vList, e.Location)
        End If
    End Sub

    '--> 새 범위: IPv4 또는 IPv6에서
    Private Sub mnuActionNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionNew.Click, lmenuNew.Click
        If Not IsNothing(tvLeft.SelectedNode) Then
            If tvLeft.SelectedNode.Level = 2 Then
                ' Any Level-2 node whose text is not "IPv4" opens the IPv6 dialog.
                If tvLeft.SelectedNode.Text = "IPv4" Then
                    frmAreaNewV4.ShowDialog(Me)
                Else
                    frmAreaNewV6.ShowDialog(Me)
                End If
                ' ShowDialog is modal, so this redraw runs only after the dialog closes.
                Call tvLeft_AfterSelect(tvLeft, Nothing)
            End If
        End If
    End Sub

    Private Sub dmenuActive_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmenuActive.Click
        Dim vRow As DataRow = funRow(tvLeft.SelectedNode.Name)
        ' Any State other than "활성" is switched to "활성".
        If vRow("State").ToString = "활성" Then
            vRow("State") = "비활성"
        Else
            vRow("State") = "활성"
        End If
    End Sub

    Private Sub dmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmenuDel.Click
        Dim vTrace As TreeNode = tvLeft.SelectedNode
        Dim vAns As Integer = MsgBox(vTrace.Text & vbCrLf & vbCrLf & "이 범위를 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DHCP")
        If vAns = MsgBoxResult.Yes Then
            '--> 범위의 예약도 함께
            subRowDel("idx=" & vTrace.Name & " OR (Kind='예약' AND Part='" & vTrace.Name & "')")
            ' Moving the selection first rebuilds the parent's list while the node still exists,
            ' but its row is already deleted, so it shows blank columns. The explicit redraw after
            ' Remove then drops the node.
            tvLeft.SelectedNode = vTrace.Parent
            vTrace.Remove()
            Call tvLeft_AfterSelect(tvLeft, Nothing)
        End If
    End Sub

    Private Sub dmenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmenuProp.Click
        Dim vTrace As TreeNode = tvLeft.SelectedNode
        ' The scope's Tag chooses the dialog: "v4" opens the IPv4 properties and any other value
        ' the IPv6 one.
        If vTrace.Tag = "v4" Then
            frmAreaPropV4.ShowDialog(Me)
        Else
            frmAreaPropV6.ShowDialog(Me)
        End If
        Dim vRow As DataRow = funRow(vTrace.Name)
        ' The node caption is rebuilt from the row after the dialog. For example, IP1 "a" and Name
        ' "b" give "범위 [a] b".
        vTrace.Text = "범위 [" & vRow("IP1").ToString & "] " & vRow("Name").ToString
    End Sub

    Private Sub emenuRang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuRang.Click
        ' pidx is set to the owning scope's idx before the modal dialog opens.
        pidx = tvLeft.SelectedNode.Parent.Name
        frmAreaExtraV4.ShowDialog(Me)
        Call tvLeft_AfterSelect(tvLeft, Nothing)
    End Sub

    Private Sub gmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gmenuDel.Click
        Dim vItem As ListViewItem = lvLevel4A.SelectedItems(0)
        Dim vAns As Integer = MsgBox(vItem.Text & " 제외 범위를 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DHCP")
        If vAns = MsgBoxResult.Yes Then
            Dim vRow As DataRow = funRow(tvLeft.SelectedNode.Parent.Name)
            Dim vIP3 As New List(Of String)(Split(vRow("IP3").ToString, "|"))
            Dim vIP4 As New List(Of String)(Split(vRow("IP4").ToString, "|"))
            ' Val of the Tag gives the 1-based position, and subtracting 1 gives the list index,
            ' so the same slot is removed from both start and end lists.
            vIP3.RemoveAt(Val(vItem.Tag) - 1)
            vIP4.RemoveAt(Val(vItem.Tag) - 1)
            ' Joining with "|" restores the stored format. Removing the last exclusion leaves an
            ' empty string, which AfterSelect treats as no exclusions.
            vRow("IP3") = Join(vIP3.ToArray, "|")
            vRow("IP4") = Join(vIP4.ToArray, "|")
            Call tvLeft_AfterSelect(tvLeft, Nothing)
        End If
    End Sub

    Private Sub fmenuFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuFilter.Click
        ' pName takes the node text ("허용" or "거부"), the same value the list filter matches against
        ' Kind.
        pName = tvLeft.SelectedNode.Text
        frmFilterMac.ShowDialog(Me)
        Call tvLeft_AfterSelect(tvLeft, Nothing)
    End Sub

    '--> 범위 옵션 구성, 옵션 속성
    Private Sub imenuOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles imenuOption.Click, MmenuProp.Click
        pidx = tvLeft.SelectedNode.Parent.Name
        frmAreaOption.ShowDialog(Me)
        Call tvLeft_AfterSelect(tvLeft, Nothing)
    End Sub

    Private Sub MmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MmenuDel.Click
        Dim vItem As ListViewItem = lvLevel4D.SelectedItems(0)
        Dim vAns As Integer = MsgBox(vItem.Text & " 옵션을 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DHCP")
        If vAns = MsgBoxResult.Yes Then
            ' The item's Tag is the column name, and blanking it makes that option disappear from
            ' the rebuilt list.
            funRow(tvLeft.SelectedNode.Parent.Name)(vItem.Tag) = ""
            Call tvLeft_AfterSelect(tvLeft, Nothing)
        End If
    End Sub

    Private Sub jmenuProm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jmenuProm.Click
        ' With pEdit 0, pidx is the scope's idx.
        pidx = tvLeft.SelectedNode.Parent.Name
        pEdit = 0
        frmReserve.ShowDialog(Me)
        Call tvLeft_AfterSelect(tvLeft, Nothing)
    End Sub

    Private Sub kmenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kmenuProp.Click
        ' With pEdit 1, pidx is the reservation row's own idx, taken from the list item's Tag.
        pidx = lvLevel5.SelectedItems(0).Tag
        pEdit = 1
        frmReserve.ShowDialog(Me)
        Call tvLeft_AfterSelect(tvLeft, Nothing)
    End Sub

    Private Sub kmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles kmenuDel.Click
        Dim vItem As ListViewItem = lvLevel5.SelectedItems(0)
        Dim vAns As Integer = MsgBox(vItem.Text & " 예약을 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DHCP")
        If vAns = MsgBoxResult.Yes Then
            ' Only the single row with this reservation's idx is deleted.
            subRowDel("idx=" & vItem.Tag)
            Call tvLeft_AfterSelect(tvLeft, Nothing)
        End If
    End Sub
End Class
