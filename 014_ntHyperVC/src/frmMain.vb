''' <summary>
''' Simulates a virtual machine manager: a tree picks a group, a list shows machines, and
''' right-click menus start, stop or delete them. Load centres the form in mdiMain and builds the
''' vdgView table. Each list item's Tag holds an idx that matches a table row, and the status text
''' in sub-item 1 decides which menu and action apply. Start, stop and delete briefly narrow
''' vdgView.RowFilter to that idx, then clear it. Timer1 ticks advance uptime and CPU figures only
''' for items whose status reads running.
''' </summary>
Public Class frmMain
    Dim vSaveOk As Boolean
    ''' <summary>
    ''' Last mouse-down point inside tvLeft, in tvLeft's own coordinates, used to place the node
    ''' shortcut menu.
    ''' </summary>
    Dim vMouseX, vMouseY As Single

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '창이 닫히기전에 timer1를 작동시킨다.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim vPagePoint As Point
        Dim vCheck As Boolean

        ' Centres the form inside the parent, e.g. parent 1000 wide and form 600 wide gives x =
        ' 200; this uses the sizes from before MdiParent is set.
        vPagePoint = New Point(Math.Round((mdiMain.Width - Me.Width) / 2, 0), Math.Round((mdiMain.Height - Me.Height) / 2, 0))

        '프레임 크기를 MDI에 크기에 따라 조절
        Me.MdiParent = ntHyperVC.mdiMain
        Me.Location = vPagePoint

        ' On failure the form stays open but gets no further setup, and the parent's timer is
        ' enabled as on close.
        vCheck = funOpenExamInfo()
        If vCheck = False Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            mdiMain.Timer1.Enabled = True
            Return
        End If


    End Sub

    ''' <summary>
    ''' Creates a new vdgView on every call, so rows added earlier are lost. The idx column is Int32
    ''' so that "idx=n" filters compare numbers; the other columns hold text. Returns True only if
    ''' the first root node of tvLeft has at least one child; otherwise Nodes(0).Nodes(0) throws and
    ''' the Catch turns that into False.
    ''' </summary>
    Private Function funOpenExamInfo() As Boolean
        Dim vCheck As Boolean = False

        vdgView = New DataView
        Dim dt As New DataTable("Hyper")
        dt.Columns.Add("idx", Type.GetType("System.Int32"))
        dt.Columns.Add("Part")
        dt.Columns.Add("Name")
        dt.Columns.Add("Dir")
        dt.Columns.Add("Memory")

        dt.Columns.Add("File")
        dt.Columns.Add("FileDir")
        dt.Columns.Add("FileSize")

        dt.Columns.Add("OSDir")

        dt.Columns.Add("Prop")
        dt.Columns.Add("State")

        dt.Columns.Add("Value1")
        dt.Columns.Add("Value2")
        dt.Columns.Add("Value3")


        ' The Hyper-V settings row frmProp reads: its six values joined with "|".
        dt.Rows.Add(0, "Prop", "", "", "", "", "", "", "", "C:\Users\Public\Documents\Hyper-V\Virtual Hard Disks|C:\ProgramData\Microsoft\Windows\Hyper-V|NUMA 스패닝 허용|전체 화면으로 실행할 때만 가상 컴퓨터에서 사용|Ctrl+Alt+왼쪽 화살표|기본 자격 증명 허용", "", "", "", "")

        vdgView.Table = dt

        Dim DataInfo(lvLevel1.Columns.Count - 1) As String


        Try
            tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(0)
            tvLeft.ExpandAll()
            vCheck = True

        Catch ex As Exception
            vCheck = False

        End Try

        Return vCheck
    End Function

    Private Sub mnuFileOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileOption.Click

    End Sub

    Private Sub mnuActionHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionHelp.Click
        MsgBox("출제 의도상 기능이 제한 됩니다.", vbInformation, "기능 제한")
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    Private Sub tvLeft_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvLeft.MouseDown
        ' Recorded here because NodeMouseClick does not say where the menu should appear.
        vMouseX = e.X : vMouseY = e.Y
    End Sub

    Private Sub tvLeft_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles tvLeft.NodeMouseClick
        '트리뷰에서 마우스 오른쪽 버튼 클릭시 해당 노드로 자동 이동후 메뉴 띄어주기
        ' Show the shortcut menu at the correct location.

        If e.Button = Windows.Forms.MouseButtons.Right Then
            If tvLeft.Nodes.Count > 0 Then
                ' Selects the node under the pointer before the menu opens, so menu actions work
                ' on the node the user clicked.
                tvLeft.SelectedNode = e.Node
                If Not IsNothing(tvLeft.SelectedNode) Then
                    ' Only second-level nodes (children of a root) get the shortcut menu.
                    If tvLeft.SelectedNode.Level = 1 Then
                        cmenu.Show(tvLeft, New Point(CInt(vMouseX), CInt(vMouseY)))
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub lvLevel1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvLevel1.MouseUp
        '리스트뷰 오른쪽 클릭시

        If e.Button = Windows.Forms.MouseButtons.Right Then
            If lvLevel1.Items.Count > 0 Then
                If lvLevel1.SelectedItems.Count > 0 Then
                    ' The status text alone picks the menu: emenu (power off) for running
                    ' machines, dmenu (start/delete) for anything else.
                    If lvLevel1.SelectedItems(0).SubItems(1).Text = "실행 중" Then '실행중인가 ?
                        emenu.Show(CType(sender, Control), e.Location)
                    Else
                        dmenu.Show(CType(sender, Control), e.Location)
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub cmenuNewCom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionNewCom.Click, cmenuNewCom.Click
        Dim vDiagResult As DialogResult

        ' The dialog result is not used.
        vDiagResult = frmNew.ShowDialog(Me)

    End Sub

    Private Sub mnuActionSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionSet.Click, cmenuSet.Click
        Dim vDiagResult As DialogResult

        vDiagResult = frmProp.ShowDialog(Me)


    End Sub

    Private Sub dmenuStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmenuStart.Click

        If lvLevel1.Items.Count > 0 Then
            If lvLevel1.SelectedItems.Count > 0 Then
                Dim vidx As Integer
                ' Val reads the leading number of the Tag text and gives 0 when there is none, and
                ' 0 is the idx of the settings row.
                vidx = Val(lvLevel1.SelectedItems(0).Tag.ToString)

                Dim lvItem As ListViewItem
                lvItem = lvLevel1.SelectedItems(0)

                If lvItem.SubItems(1).Text = "꺼짐" Then
                    ' Narrows the view to the machine's row; it must be cleared afterwards because
                    ' the other handlers share vdgView.
                    vdgView.RowFilter = "idx=" & vidx

                    If vdgView.Count > 0 Then
                        lvItem.SubItems(1).Text = "실행 중"
                        lvItem.SubItems(2).Text = "10%"
                        ' Shows the Memory value with a unit, e.g. "512" becomes "512MB".
                        lvItem.SubItems(3).Text = vdgView.Item(0).Item("memory").ToString & "MB"

                        ' Sets uptime to zero in the form that Timer1_Tick parses with CDate.
                        lvItem.SubItems(6).Text = "00:00:00"
                        vdgView.Item(0).Item("State") = "실행 중"
                    End If
                    vdgView.RowFilter = ""
                    Exit Sub

                End If
            End If

        End If
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If lvLevel1.Items.Count > 0 Then

            Dim vCnt, nx, nx1, vTotal, vPercent, vDigit As Integer, RndNum As Random
            RndNum = New Random

            Dim vDateTime As Date

            vCnt = lvLevel1.Items.Count
            vTotal = 100
            ' CPU share per running item shrinks as the list grows. With 3 items, 100/4 = 25 and
            ' vDigit = Round(2.5) = 2 (banker's rounding), so Next(0, 2) shows 25% or 26%. With 19
            ' items vDigit is Round(0.5) = 0, and Next(0, 0) always returns 0.
            vPercent = Math.Round(vTotal / (vCnt + 1), 0)
            vDigit = Math.Round(vPercent / 10, 0)

            For nx = 0 To vCnt - 1
                '실행중인 경우에만 값 변경
                If lvLevel1.Items(nx).SubItems(1).Text = "실행 중" Then

                    ' Only the time of day is kept, so 23:59:59 plus one second shows as 00:00:00.
                    vDateTime = CDate(lvLevel1.Items(nx).SubItems(6).Text)
                    lvLevel1.Items(nx).SubItems(6).Text = DateAdd(DateInterval.Second, 1, vDateTime).ToString("HH:mm:ss") ' 1초 증가
                    nx1 = RndNum.Next(0, vDigit)

                    lvLevel1.Items(nx).SubItems(2).Text = vPercent + nx1 & "%"
                End If
            Next nx
        End If

    End Sub

    Private Sub dmenuDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmenuDel.Click
        If lvLevel1.Items.Count > 0 Then
            If lvLevel1.SelectedItems.Count > 0 Then
                Dim vidx As Integer
                vidx = Val(lvLevel1.SelectedItems(0).Tag.ToString)

                Dim lvItem As ListViewItem
                lvItem = lvLevel1.SelectedItems(0)

                ' Only stopped machines can be deleted. The list item is removed even when no
                ' table row matches its idx.
                If lvItem.SubItems(1).Text = "꺼짐" Then
                    vdgView.RowFilter = "idx=" & vidx
                    If vdgView.Count > 0 Then
                        ' DataRowView.Delete marks the row in the underlying table, not just in
                        ' the view.
                        vdgView.Item(0).Delete()
                    End If
                    vdgView.RowFilter = ""
                    lvItem.Remove()
                    Exit Sub
                End If
            End If
        End If

    End Sub

    Private Sub emenuOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles emenuOff.Click
        If lvLevel1.Items.Count > 0 Then
            If lvLevel1.SelectedItems.Count > 0 Then
                Dim vidx As Integer
                vidx = Val(lvLevel1.SelectedItems(0).Tag.ToString)

                Dim lvItem As ListViewItem
                lvItem = lvLevel1.SelectedItems(0)

                If lvItem.SubItems(1).Text = "실행 중" Then

                    Dim vDiagResult As DialogResult

                    ' Removal happens only if the confirmation dialog returns OK or Yes.
                    vDiagResult = frmOffMsg.ShowDialog(Me)
                    If vDiagResult = DialogResult.OK Or vDiagResult = DialogResult.Yes Then
                        vdgView.RowFilter = "idx=" & vidx

                        If vdgView.Count > 0 Then
                            ' The blanked CPU, memory and uptime cells are not read by
                            ' Timer1_Tick, which skips items that are not running.
                            lvItem.SubItems(1).Text = "꺼짐"
                            lvItem.SubItems(2).Text = ""
                            lvItem.SubItems(3).Text = ""


                            lvItem.SubItems(6).Text = ""
                            vdgView.Item(0).Item("State") = "꺼짐"
                        End If
                        vdgView.RowFilter = ""

                    End If
                End If
            End If
        End If
    End Sub

    Private Sub tvLeft_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tvLeft.GotFocus
        '트리뷰가 포커스 받으면
        If Not IsNothing(tvLeft.SelectedNode) Then
            ' Nothing resets the node to the tree's default background once the tree has focus
            ' again.
            tvLeft.SelectedNode.BackColor = Nothing
        End If
    End Sub

    Private Sub tvLeft_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tvLeft.LostFocus
        '트리뷰가 포커스를 잃으면


        If Not IsNothing(tvLeft.SelectedNode) Then
            ' A grey background keeps the selected node visible while focus is elsewhere.
            tvLeft.SelectedNode.BackColor = Color.LightGray
        End If
    End Sub

End Class
