''' <summary>
''' Drives a DNS-console-style MDI child: a tree on the left (root, server node, the forward and
''' reverse lookup folders, then zones) and a right pane that shows lvLevel1, lvlevel2 or a text
''' panel. Zone rows live in an in-memory table behind the shared DataView vdgView, built at load.
''' Each zone node keeps its idx in Name, and handlers turn that into a RowFilter "idx=..." to reach
''' the row, then clear the filter. Selecting a node runs tvLeft_AfterSelect, which rebuilds the
''' right pane, so add and delete code changes the row and the tree and then moves the selection to
''' refresh the view. Host records are packed into the row's Host field as ChrW(18)-separated
''' entries of |-separated name, type and data, and list items carry their 1-based entry number in
''' Tag.
''' </summary>
Public Class frmMain
    Private vSaveOk As Boolean

    '--> 자식 폼이 닫힐 때
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Turns the parent's Timer1 back on; the failed-load path in frmMain_Load does the same
        ' before it leaves.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        'Arrange the loaded form to the center of the MDI Container
        Dim xLocation As New Point
        '자식 폼은 언제나 사이즈의 센터에 위치 시키기
        xLocation.X = Math.Round((mdiMain.Width - Me.Width) / 2)
        xLocation.Y = Math.Round((mdiMain.Height - Me.Height) / 2)
        ' Location is assigned after MdiParent, so the point is taken relative to the MDI parent
        ' rather than the screen.
        Me.MdiParent = mdiMain
        Me.Location = xLocation

        ' Builds the zone data and fills the tree. A False result comes only from an exception
        ' inside funOpenExamInfo.
        Dim vOK As Boolean = funOpenExamInfo()
        If Not vOK = True Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If
    End Sub


    ''' <summary>
    ''' Creates the zone table, attaches it to vdgView, and adds one tree node per row under the
    ''' folder named by the row's Part. It then selects the forward folder. Returns True unless
    ''' something throws.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        Dim vCount As Integer
        Dim i As Integer
        Dim vReturn As Boolean = False

        ' A new view on each call replaces the shared vdgView that every other handler filters, so
        ' this must run before any tree or menu handler reads zone data.
        vdgView = New DataView

        Dim vDataTable7 As New DataTable("dns")

        ' idx is the only typed column (Int32), so RowFilter "idx=5" compares numbers. The other
        ' columns take the default String type.
        vDataTable7.Columns.Add("idx", Type.GetType("System.Int32"))
        vDataTable7.Columns.Add("Part")
        vDataTable7.Columns.Add("Kind")
        vDataTable7.Columns.Add("Name")
        vDataTable7.Columns.Add("IP")
        vDataTable7.Columns.Add("File")
        vDataTable7.Columns.Add("Update")
        vDataTable7.Columns.Add("PropSOA")
        vDataTable7.Columns.Add("PropName")
        vDataTable7.Columns.Add("PropWINS")
        vDataTable7.Columns.Add("PropArea")
        vDataTable7.Columns.Add("Host")
        vDataTable7.Columns.Add("State")
        '--> 서치를 바로 하기 위해서 IP의 수치를 숫자로 변환
        vDataTable7.Columns.Add("IP4")
        vdgView.Table = vDataTable7
        Try
            '--> 데이터 만들어진 데이터 세팅.
            vCount = vdgView.Table.Rows.Count
            Dim vName As String
            If vCount > 0 Then
                For i = 0 To vCount - 1
                    If vdgView.Table.Rows(i).Item("part").ToString = "정방향" Then
                        '--> 초기화
                        vName = ""
                        vName = CStr(vdgView.Table.Rows(i).Item("name").ToString)
                        Dim tnode As TreeNode
                        '-->참여자정보
                        Dim childnode = New TreeNode(vName, 3, 3)
                        ' Name holds idx as text, and later handlers use it as the key in
                        ' RowFilter "idx=" + Name, so it must match the row. Image index 3 is also
                        ' the icon that lvLevel1 shows for the zone.
                        childnode.Name = vdgView.Table.Rows(i).Item("idx").ToString
                        childnode.Tag = vdgView(i).Item("part").ToString()
                        ' Nodes(0).Nodes(0) is the server node, with child 0 the forward folder
                        ' and child 1 the reverse folder. Insert at 0 puts each zone first, so
                        ' zones appear in reverse table order.
                        tnode = tvLeft.Nodes(0).Nodes(0).Nodes(0)
                        tnode.Nodes.Insert(0, childnode)
                    ElseIf vdgView.Table.Rows(i).Item("part").ToString = "역방향" Then
                        '--> 초기화
                        vName = ""
                        vName = CStr(vdgView.Table.Rows(i).Item("Name").ToString)
                        Dim tnode As TreeNode
                        '-->참여자정보
                        Dim childnode = New TreeNode(vName, 3, 3)
                        childnode.Name = vdgView.Table.Rows(i).Item("idx").ToString
                        childnode.Tag = vdgView(i).Item("part").ToString()
                        ' Same as above, but under child 1, the reverse lookup folder.
                        tnode = tvLeft.Nodes(0).Nodes(0).Nodes(1)
                        tnode.Nodes.Insert(0, childnode)
                    End If
                Next
            End If
            ' Selecting the forward folder raises AfterSelect, which fills lvLevel1 with its
            ' zones. If the tree lacks the folder path, the index access throws and the result is
            ' False.
            tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0).Nodes(0)
            tvLeft.SelectedNode.Expand()
            vReturn = True
        Catch ex As Exception
            ' Any exception, from the data or from the tree paths, ends as False with no detail
            ' kept.
            vReturn = False
        End Try

        Return vReturn
    End Function

    Private Sub mnuFileOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOption.Click
    End Sub


    Private Sub mnuActionHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionHelp.Click
        ' Help only shows a notice that the feature is restricted.
        MsgBox("출제 의도상 기능이 제한 됩니다.", MsgBoxStyle.Information, "기능 제한")
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 트리 뷰 나이스
    ''' </summary>
    Private Sub tvLeft_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        ' Rebuilds the right pane for the new selection. A folder shows its zones in lvLevel1, a
        ' zone shows its records in lvlevel2, and every other node of level 2 or deeper shows the
        ' text panel.
        Dim i As Integer
        Dim tName As String
        Dim tTag As String
        ' Levels 0 and 1 (root and server) go to the Else branch, which only hides every pane.
        If tvLeft.SelectedNode.Level >= 2 Then
            tName = tvLeft.SelectedNode.Text
            tTag = tvLeft.SelectedNode.Tag
            Dim vcnt As Integer
            Dim tnode As TreeNode
            If Not tName = "" Then
                ' For a non-empty name, all panes are hidden and undocked first, and each branch
                ' below then docks and shows exactly one.
                Dim vLvs() As ListView = {lvLevel1, lvlevel2}
                vcnt = vLvs.Length
                For i = 0 To vcnt - 1
                    vLvs(i).Visible = False
                    vLvs(i).Dock = DockStyle.None
                Next
                panSubEtc.Visible = False
                panSubEtc.Dock = DockStyle.None
                '-->여기서 정방 역방향 조건부 나누기.
                If tName = "정방향 조회 영역" Or tName = "역방향 조회 영역" Then
                    lvLevel1.Items.Clear()
                    tnode = tvLeft.SelectedNode
                    vcnt = tnode.Nodes.Count
                    If vcnt > 0 Then
                        Dim presidx As String
                        ' The array is sized to the column count, but only three slots are filled
                        ' per zone: name, kind and state. It is reused for every item.
                        Dim vItem(lvLevel1.Columns.Count - 1) As String
                        For i = 0 To vcnt - 1
                            Dim vKind As String = ""
                            Dim vState As String = ""
                            vItem(0) = tnode.Nodes(i).Text
                            presidx = tnode.Nodes(i).Name
                            If Not presidx = "" Then
                                '--> 데이터 설정
                                vdgView.RowFilter = "idx=" + presidx
                                If vdgView.Count > 0 Then
                                    vKind = vdgView.Item(0).Item("kind").ToString
                                    vState = vdgView.Item(0).Item("State").ToString
                                End If
                                vdgView.RowFilter = ""
                            End If
                            vItem(1) = vKind
                            vItem(2) = vState
                            ' Each list item reuses the tree node's image index.
                            Dim lvItem As New ListViewItem(vItem, tnode.Nodes(i).ImageIndex)
                            lvLevel1.Items.Add(lvItem)
                        Next
                        '--> 레벨1로 화면 설정
                        lvLevel1.Dock = DockStyle.Fill
                        lvLevel1.Visible = True
                    Else
                        ' A folder with no zones shows the help text for adding one instead of an
                        ' empty list.
                        subEtctextSet("새 영역 추가")
                        panSubEtc.Dock = DockStyle.Fill
                        panSubEtc.Visible = True
                    End If
                ElseIf tvLeft.SelectedNode.Level = 3 And (tvLeft.SelectedNode.Parent.Text = "정방향 조회 영역" Or tvLeft.SelectedNode.Parent.Text = "역방향 조회 영역") Then
                    lvlevel2.Items.Clear()
                    Dim vItem(lvlevel2.Columns.Count - 1) As String
                    tnode = tvLeft.SelectedNode
                    Dim presidx As String
                    presidx = tnode.Name
                    '--> 부모에서 바로 밑의 자기 표현을 하기 위해서 이부분을 뜻.
                    If Not presidx = "" Then
                        vdgView.RowFilter = "idx=" + presidx
                        If vdgView.Count > 0 Then
                            Dim vState As String = ""
                            '-->1 생성 필요 값
                            vItem(0) = "(상위 폴더와 같음)"
                            vItem(1) = "SOA(권한 시작)"
                            vState = vdgView.Item(0).Item("PropSOA").ToString
                            ' Only the first |-separated field of PropSOA is shown; e.g. "A|B|C"
                            ' shows "A".
                            Dim vspl() As String = Split(vState, "|")
                            vItem(2) = vspl(0)
                            Dim lvitem As New ListViewItem(vItem, 4)
                            lvitem.Tag = ""
                            lvlevel2.Items.Add(lvitem)
                            '-->2 생성 필요 값
                            vItem(0) = "(상위 폴더와 같음)"
                            vItem(1) = "NS(이름 서버)"
                            ' NS shows PropName whole; subZoneAdd fills it with the server node's
                            ' text.
                            vItem(2) = vdgView.Item(0).Item("Propname").ToString
                            lvitem = New ListViewItem(vItem, 4)
                            lvitem.Tag = ""
                            lvlevel2.Items.Add(lvitem)
                            '-->호스트 관련
                            vState = vdgView.Item(0).Item("Host").ToString
                            ' Entries are separated by ChrW(18) and fields by "|": name, type,
                            ' data. E.g. two entries "a|호스트(A)|x" and "b|MX(메일 교환기)|y" give two
                            ' items tagged 1 and 2.
                            Dim vspls() As String = Split(vState, ChrW(18))
                            If vspls.Length > 0 Then
                                ' An empty Host still splits into one empty element, which this
                                ' check skips, so only the two fixed rows are listed.
                                If Not vspls(0) = "" Then
                                    For i = 0 To vspls.Length - 1
                                        Dim vsplss() As String = Split(vspls(i), "|")
                                        ' An entry with an empty name is skipped, but the counter
                                        ' still advances, so each tag stays equal to its entry's
                                        ' position in Host.
                                        If Not vsplss(0) = "" Then
                                            vItem(0) = vsplss(0)
                                            vItem(1) = vsplss(1)
                                            vItem(2) = vsplss(2)
                                            lvitem = New ListViewItem(vItem, 4)
                                            ' The 1-based position lets gmenuDel blank exactly
                                            ' this entry in the Host string.
                                            lvitem.Tag = i + 1
                                            lvlevel2.Items.Add(lvitem)
                                        End If
                                    Next
                                End If
                            End If
                        End If
                        vdgView.RowFilter = ""
                    End If
                    '--> 레벨2로 화면 설정
                    lvlevel2.Dock = DockStyle.Fill
                    lvlevel2.Visible = True
                Else
                    ' Any other node passes its own text, which subEtctextSet replaces with the
                    ' restricted-feature title and message.
                    subEtctextSet(tName)
                    panSubEtc.Dock = DockStyle.Fill
                    panSubEtc.Visible = True
                End If
            End If
        Else
            Dim vLvs() As ListView = {lvLevel1, lvlevel2}
            Dim vcnt As Integer = vLvs.Length
            For i = 0 To vcnt - 1
                vLvs(i).Visible = False
                vLvs(i).Dock = DockStyle.None
            Next
            panSubEtc.Visible = False
            panSubEtc.Dock = DockStyle.None
        End If
    End Sub

    ''' <summary>
    ''' Fills the text panel's title and body. Only "새 영역 추가" has its own help text, built with CR
    ''' LF pairs as line breaks; every other value gets the restricted-feature text.
    ''' </summary>
    Private Sub subEtctextSet(ByVal vkind As String)
        Dim vcom As String = ""
        Select Case vkind
            Case "새 영역 추가"
                vcom = "DNS(Domain Name System)가 DNS 네임스페이스를 영역으로 분할하도록 허용합니다. " + Chr(13) + Chr(10) + Chr(13) + Chr(10)
                vcom = vcom + "각 영역에 하나 이상의 인접 DNS 도메인에 대한 정보를 저장합니다." + Chr(13) + Chr(10) + Chr(13) + Chr(10)
                vcom = vcom + "새 영역을 추가하려면 [동작] 메뉴에서 [새 영역]을 클릭하십시오." + Chr(13) + Chr(10)
            Case Else
                ' The title is overwritten as well, so the given name is never shown for any other
                ' kind.
                vkind = "기능 제한"
                vcom = "본 기능은 출제 범위 및 출제 의도상 기능을 제한 합니다."
        End Select
        lblEtcTitle.Text = vkind
        lblEtcSub.Text = vcom
    End Sub


    ''' <summary>
    ''' Pointer position from the last MouseDown on the tree, in tree coordinates. The context menus
    ''' in tvLeft_NodeMouseClick open at this point.
    ''' </summary>
    Private vMouseX As Single
    Private vMouseY As Single
    Private Sub tvLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvLeft.MouseDown
        vMouseX = e.X
        vMouseY = e.Y
    End Sub
    Private Sub tvLeft_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If tvLeft.Nodes.Count > 0 Then
                ' Right-click selects the node first, which raises AfterSelect and rebuilds the
                ' right pane. The menu handlers then act on SelectedNode.
                tvLeft.SelectedNode = e.Node
                If Not IsNothing(tvLeft.SelectedNode) Then
                    ' A level-2 folder gets dmenu, and a level-3 zone gets emenu or fmenu by its
                    ' parent folder. Other nodes get no menu.
                    If tvLeft.SelectedNode.Level = 2 Then
                        If tvLeft.SelectedNode.Text = "정방향 조회 영역" Or tvLeft.SelectedNode.Text = "역방향 조회 영역" Then
                            dmenu.Show(tvLeft, New Point(vMouseX, vMouseY))
                        End If
                    ElseIf tvLeft.SelectedNode.Level = 3 Then
                        If tvLeft.SelectedNode.Parent.Text = "정방향 조회 영역" Then
                            emenu.Show(tvLeft, New Point(vMouseX, vMouseY))
                        ElseIf tvLeft.SelectedNode.Parent.Text = "역방향 조회 영역" Then
                            fmenu.Show(tvLeft, New Point(vMouseX, vMouseY))
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub lvlevel2_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvlevel2.MouseDoubleClick
        ' Double-clicking a record opens its editor, the same as the record menu's properties
        ' item.
        subHostProp()
    End Sub


    Private Sub lvLevel2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvlevel2.MouseUp
        ' Only right-clicks act. With a record selected the record menu gmenu opens; otherwise the
        ' zone's own menu does.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If lvlevel2.Items.Count > 0 Then
                If lvlevel2.SelectedItems.Count > 0 Then
                    Dim vitem As ListViewItem = lvlevel2.SelectedItems(0)
                    Dim vpre As String = vitem.Tag
                    ' Tag is "" for the SOA and NS rows and the entry number for host records, so
                    ' only host records offer delete.
                    If vpre = "" Then
                        gmenuDel.Visible = False
                        gmenuDelBar.Visible = False
                    Else
                        gmenuDel.Visible = True
                        gmenuDelBar.Visible = True
                    End If
                    gmenu.Show(sender, e.Location)
                Else
                    ' With no record selected, the zone menu follows the parent folder, and any
                    ' parent other than the forward folder is treated as reverse.
                    If tvLeft.SelectedNode.Parent.Text = "정방향 조회 영역" Then
                        emenu.Show(sender, e.Location)
                    Else
                        fmenu.Show(sender, e.Location)
                    End If
                End If
            Else
                If tvLeft.SelectedNode.Parent.Text = "정방향 조회 영역" Then
                    emenu.Show(sender, e.Location)
                Else
                    fmenu.Show(sender, e.Location)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Handles both the Action menu item and the folder context item. It acts only on a level-2
    ''' node, and a level-2 node with any other text opens nothing.
    ''' </summary>
    Private Sub mnuActionNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionNew.Click, dmenuNew.Click
        '정방향 조회 영역
        '역방향 조회 영역
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 2 Then
                    Dim vTraceAll As TreeNode = tvLeft.SelectedNode
                    If vTraceAll.Text = "정방향 조회 영역" Then
                        frmNewA.ShowDialog(Me)
                    ElseIf vTraceAll.Text = "역방향 조회 영역" Then
                        frmNewB.ShowDialog(Me)
                    End If
                    ' The dialogs are modal, so this repaint runs only after they close.
                    tvLeft.Refresh()
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a new zone (frmNewA, frmNewB): its row, and its node under the lookup folder vFolder
    ''' (0 정방향, 1 역방향). Selecting the new zone and then the folder again rebuilds the
    ''' folder's zone list.
    ''' </summary>
    Friend Sub subZoneAdd(ByVal vFolder As Integer, ByVal vKind As String, ByVal vName As String, ByVal vIP As String, ByVal vFile As String, ByVal vUpdate As String)
        ' vFolder 0 means forward and any other value means reverse. vFolder also indexes the
        ' folder node below, so only 0 and 1 are valid.
        Dim vPart As String = IIf(vFolder = 0, "정방향", "역방향")
        ' Columns as funOpenExamInfo makes them: idx, Part, Kind, Name, IP, File, Update, PropSOA,
        ' PropName, PropWINS, PropArea, Host, State, IP4.
        Dim vIdx As Integer = Val(vdgView.Table.Compute("Max(idx)", "").ToString) + 1
        ' Values go by position in the column order above. PropSOA and Host start empty, so the
        ' zone lists only its SOA and NS rows. PropName takes the server node's text, State is "실행
        ' 중" and IP4 is "0".
        vdgView.Table.Rows.Add(vIdx, vPart, vKind, vName, vIP, vFile, vUpdate, "", _
                               tvLeft.Nodes(0).Nodes(0).Text, "", "", "", "실행 중", "0")

        Dim childnode As New TreeNode(vName, 3, 3)
        childnode.Name = vIdx.ToString
        childnode.Tag = vPart
        Dim tnode As TreeNode = tvLeft.Nodes(0).Nodes(0).Nodes(vFolder)
        ' Add appends, so a new zone appears last, whereas load inserts each zone at the top.
        tnode.Nodes.Add(childnode)
        tnode.Expand()
        ' Setting SelectedNode to the node that is already selected raises no AfterSelect, so the
        ' selection passes through the new zone first to force the folder's rebuild.
        tvLeft.SelectedNode = childnode
        tvLeft.SelectedNode = tnode
    End Sub

    Private Sub emenuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuUpdate.Click
    End Sub

    Private Sub emenuReLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuReLoad.Click
        Dim vAns As Integer = MsgBox(tvLeft.SelectedNode.Text + " 영역을 다시 로드하시겠습니까?", MsgBoxStyle.Exclamation, "DNS")
    End Sub

    Private Sub emenuNewHost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuNewHost.Click
        '새호스트
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    ' The shared pidx and pName are set to the zone's idx key and name before the
                    ' modal dialog opens, so they describe this zone while it is shown.
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    frmNewHost.ShowDialog(Me)
                End If
            End If
        End If
    End Sub

    Private Sub emenuNewCname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuNewCname.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    ' Same handoff for a CNAME record. This form also opens from the reverse zone
                    ' menu.
                    frmNewCname.ShowDialog(Me)
                End If
            End If
        End If

    End Sub

    Private Sub emenuNewMX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuNewMX.Click
        '새 MX(메일 교환기)(&M)...
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    ' Same handoff. The MX form is reachable only from the forward zone menu.
                    frmNewMX.ShowDialog(Me)
                End If
            End If
        End If

    End Sub


    Private Sub emenuNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuNewRecord.Click
        '다른 새 레코드(&C)...
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    ' Same handoff. The generic record form opens from both zone menus.
                    frmNewRecord.ShowDialog(Me)
                End If
            End If
        End If

    End Sub

    Private Sub emenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuDel.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    Dim vpre As String = vTrace.Name
                    Dim vAns As Integer = MsgBox("서버에서 " + vTrace.Text + " 영역을 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DNS")
                    '--> Yes = 6
                    If vAns = 6 Then
                        ' The row is found by the node's idx. If none matches, neither the row nor
                        ' the node is removed.
                        vdgView.RowFilter = "idx=" + vpre
                        If vdgView.Count > 0 Then

                            ' Delete marks the row deleted in the shared table. Removing the node
                            ' and then selecting the forward folder raises AfterSelect, which
                            ' relists the remaining zones.
                            vdgView.Item(0).Delete()
                            vTrace.Remove()
                            tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0).Nodes(0)
                        End If
                        vdgView.RowFilter = ""
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub emenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuProp.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTraceAll As TreeNode = tvLeft.SelectedNode
                    pidx = vTraceAll.Name
                    pName = vTraceAll.Text
                    '---> 속성에서 처음 활성화 탭
                    pTab = 0
                    frmPropA.ShowDialog(Me)
                End If
            End If
        End If
    End Sub

    Private Sub fmenuUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuUpdate.Click
    End Sub

    Private Sub fmenuReLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuReLoad.Click
        Dim vAns As Integer = MsgBox(tvLeft.SelectedNode.Text + " 영역을 다시 로드하시겠습니까?", MsgBoxStyle.Exclamation, "DNS")
    End Sub

    Private Sub fmenuNewPTR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuNewPTR.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    ' Same handoff as the forward menu's record items. PTR records are offered
                    ' only from the reverse zone menu.
                    frmNewPTR.ShowDialog(Me)
                End If
            End If
        End If
    End Sub

    Private Sub fmenuNewCname_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuNewCname.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    frmNewCname.ShowDialog(Me)
                End If
            End If
        End If

    End Sub

    Private Sub fmenuNewRecord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuNewRecord.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    pidx = vTrace.Name
                    pName = vTrace.Text
                    frmNewRecord.ShowDialog(Me)
                End If
            End If
        End If
    End Sub


    Private Sub fmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuDel.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTrace As TreeNode = tvLeft.SelectedNode
                    Dim vpre As String = vTrace.Name
                    Dim vAns As Integer = MsgBox("서버에서 " + vTrace.Text + " 영역을 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DNS")
                    '--> Yes = 6
                    If vAns = 6 Then
                        vdgView.RowFilter = "idx=" + vpre
                        If vdgView.Count > 0 Then

                            vdgView.Item(0).Delete()
                            vTrace.Remove()
                            ' Same as emenuDel, except the reverse folder is reselected so its
                            ' list is rebuilt.
                            tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0).Nodes(1)
                        End If
                        vdgView.RowFilter = ""
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub fmenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fmenuProp.Click
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    Dim vTraceAll As TreeNode = tvLeft.SelectedNode
                    pidx = vTraceAll.Name
                    pName = vTraceAll.Text
                    '-->속성에서 처음 활성화 탭
                    pTab = 0
                    ' pTab 0 opens the reverse property form on its first tab.
                    frmPropB.ShowDialog(Me)
                End If
            End If
        End If
    End Sub

    Private Sub gmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gmenuDel.Click
        ' Removes one host entry from the zone's Host string after confirmation, then reselects
        ' the zone so the record list and its tags are rebuilt.
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    If lvlevel2.Items.Count > 0 Then
                        If lvlevel2.SelectedItems.Count > 0 Then
                            Dim vTrace As TreeNode = tvLeft.SelectedNode
                            Dim vpre As String = vTrace.Name
                            '--> 개별적 선택된 항목 파괴
                            Dim vItem As ListViewItem = lvlevel2.SelectedItems(0)
                            ' Tag holds "" or the entry number. Assigning it to a String turns the
                            ' number into text such as "2".
                            Dim vitemTrace As String = vItem.Tag
                            '-->복잡한 질문
                            Dim vAns As Integer = MsgBox("서버에서 " + vItem.SubItems(0).Text + " 레코드를 삭제하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "DNS")
                            '--> Yes = 6
                            If vAns = 6 Then
                                Dim vHost As String
                                vdgView.RowFilter = "idx=" + vpre
                                ' The zone row is reached through the node's idx filter, and its
                                ' Host value is split back into entries.
                                vHost = vdgView.Item(0).Item("Host").ToString
                                If Not vHost = "" Then
                                    Dim vspls() As String = Split(vHost, ChrW(18))
                                    If Not vitemTrace = "" Then
                                        ' The entry is blanked, not removed. E.g. entries a, b, c
                                        ' with tag "2" become a, "", c, and the loop below keeps a
                                        ' and c.
                                        vspls(Val(vitemTrace) - 1) = ""
                                        Dim i, icnt As Integer
                                        Dim vxHost As String = ""
                                        '-->대입 반대로
                                        icnt = vspls.Length
                                        ' With a single entry the result is always empty, whatever
                                        ' the tag.
                                        If icnt > 1 Then
                                            For i = 0 To icnt - 1
                                                If Not vspls(i) = "" Then
                                                    vxHost = vxHost + vspls(i) + ChrW(18)
                                                End If
                                            Next
                                        Else
                                            vxHost = ""
                                        End If
                                        If Not vxHost = "" Then
                                            ' Each kept entry was followed by ChrW(18), so the
                                            ' last separator is cut; e.g. "a¶c¶" becomes "a¶c".
                                            vxHost = Microsoft.VisualBasic.Left(vxHost, Len(vxHost) - 1)
                                        End If
                                        ' Writing through the filtered view changes the shared
                                        ' table row directly.
                                        vdgView.Item(0).Item("Host") = vxHost
                                    Else
                                        MsgBox("선택한 레코드는 삭제할 수 없습니다.", MsgBoxStyle.Information, "DNS")
                                    End If
                                End If

                                vdgView.RowFilter = ""
                                '-->여기서 하위를 제거
                                tvLeft.SelectedNode = vTrace.Parent
                                tvLeft.SelectedNode = vTrace
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub gmenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gmenuProp.Click
        subHostProp()
    End Sub

    Private Sub subHostProp()
        ' Resets pTab to 0 for the record editors; only SOA and NS rows change it below.
        pTab = 0
        If tvLeft.Nodes.Count > 0 Then
            If Not IsNothing(tvLeft.SelectedNode) Then
                If tvLeft.SelectedNode.Level = 3 Then
                    If lvlevel2.Items.Count > 0 Then
                        If lvlevel2.SelectedItems.Count > 0 Then
                            Dim vTrace As TreeNode = tvLeft.SelectedNode
                            Dim vpre As String = vTrace.Name
                            Dim vItem As ListViewItem = lvlevel2.SelectedItems(0)
                            ' The record's type text decides which form opens. These strings must
                            ' match the fixed rows built in AfterSelect and the type field stored
                            ' in Host.
                            Dim vKind As String = vItem.SubItems(1).Text
                            pidx = vTrace.Name
                            pName = vTrace.Text
                            '--> 각자의 속성 다르게
                            Select Case vKind
                                Case "SOA(권한 시작)"
                                    ' pTab 1 and 2 choose the property form's first tab for SOA
                                    ' and NS, where the zone menus use 0. The parent folder picks
                                    ' the forward or reverse form.
                                    pTab = 1
                                    If vTrace.Parent.Text = "정방향 조회 영역" Then
                                        frmPropA.ShowDialog(Me)
                                    Else
                                        frmPropB.ShowDialog(Me)
                                    End If
                                Case "NS(이름 서버)"
                                    pTab = 2
                                    If vTrace.Parent.Text = "정방향 조회 영역" Then
                                        frmPropA.ShowDialog(Me)
                                    Else
                                        frmPropB.ShowDialog(Me)
                                    End If
                                ' Each record type opens its own editor modally, with pidx and
                                ' pName already set. A type not listed here opens nothing.
                                Case "별칭(CNAME)"
                                    frmEditCname.ShowDialog(Me)
                                Case "HINFO(호스트 정보)"
                                    frmEditHinfo.ShowDialog(Me)
                                Case "호스트(A)"
                                    frmEditHost.ShowDialog(Me)
                                Case "MX(메일 교환기)"
                                    frmEditMX.ShowDialog(Me)
                                Case "PTR(포인터)"
                                    frmEditPTR.ShowDialog(Me)
                            End Select
                        End If
                    End If
                End If
            End If
        End If
    End Sub

    '-->내장 컬러 값 조회 화면 조작시에
    Private Sub tvLeft_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvLeft.GotFocus
        ' Clearing the colour on focus and greying it on LostFocus keeps the selected node visible
        ' while the tree does not have focus.
        If Not IsNothing(tvLeft.SelectedNode) Then
            tvLeft.SelectedNode.BackColor = Color.Empty
        End If
    End Sub
    Private Sub tvLeft_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles tvLeft.LostFocus
        If Not IsNothing(tvLeft.SelectedNode) Then
            tvLeft.SelectedNode.BackColor = Color.LightGray
        End If
    End Sub

End Class
