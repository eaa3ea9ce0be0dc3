''' <summary>
''' Shows sample event logs held in memory. On load the form centres itself in mdiMain, builds the
''' DataTable behind vdgView and lists the logs. The tree's AfterSelect then switches between the
''' log list lvLevel1 and the event list lvlevel2. Each log's filter is the "|"-separated Tag of its
''' tree node, and the filter, properties and event dialogs open only while a log node (level 2) is
''' selected. Closing the form turns mdiMain.Timer1 back on.
''' </summary>
Public Class frmMain

    '--> 자식 폼이 닫힐 때
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        '자식 폼은 언제나 사이즈의 센터에 위치 시키기
        Dim xLocation As New Point
        ' For example, a parent 1024 wide and a form 800 wide give X = 112.
        xLocation.X = Math.Round((mdiMain.Width - Me.Width) / 2)
        xLocation.Y = Math.Round((mdiMain.Height - Me.Height) / 2)
        Me.MdiParent = mdiMain
        Me.Location = xLocation

        ' Rebuilds the data each time the form loads, and every log node's Tag is reset to no
        ' filter.
        subOpenExamInfo()
    End Sub

    ''' <summary>
    ''' Builds the event table behind vdgView: the events of each log (Part "Log") and one Part
    ''' "Prop" row per log, which keeps its properties (value) and its filter (Filter). Then fills
    ''' lvLevel1 with the logs in the order of the tree.
    ''' </summary>
    Private Sub subOpenExamInfo()
        Dim i As Integer
        '--> 로그|수준|날짜 및 시간|원본|이벤트 ID|작업 범주|설명
        Dim vData() As String = { _
        "응용 프로그램|정보|2013-05-14 오전 9:12:40|MsiInstaller|1033|없음|Windows Installer에서 제품을 설치했습니다. 설치 성공 또는 오류 상태: 0.", _
        "응용 프로그램|경고|2013-05-14 오전 9:30:02|Microsoft-Windows-User Profiles Service|1530|없음|Windows에서 사용자 레지스트리 파일이 다른 응용 프로그램이나 서비스에 의해 사용되고 있음을 발견했습니다. 파일이 지금 언로드됩니다.", _
        "응용 프로그램|오류|2013-05-14 오전 10:05:17|Application Error|1000|(100)|오류 있는 응용 프로그램 이름: app.exe, 버전: 1.0.0.0, 오류 있는 모듈 이름: ntdll.dll", _
        "응용 프로그램|정보|2013-05-14 오전 10:41:55|Microsoft-Windows-Security-SPP|903|없음|Software Protection 서비스가 중지되었습니다.", _
        "보안|정보|2013-05-14 오전 9:01:12|Microsoft Windows security auditing.|4624|Logon|계정이 로그온했습니다.", _
        "보안|정보|2013-05-14 오전 9:01:12|Microsoft Windows security auditing.|4672|Special Logon|새 로그온에 특수 권한을 할당했습니다.", _
        "보안|정보|2013-05-14 오전 11:20:34|Microsoft Windows security auditing.|4634|Logoff|계정이 로그오프되었습니다.", _
        "Setup|정보|2013-05-13 오후 3:10:08|Microsoft-Windows-Servicing|1|없음|업데이트 패키지를 설치하기 시작합니다.", _
        "Setup|정보|2013-05-13 오후 3:12:45|Microsoft-Windows-Servicing|2|없음|업데이트 패키지가 설치됨 상태로 변경되었습니다.", _
        "시스템|정보|2013-05-14 오전 8:59:50|EventLog|6005|없음|이벤트 로그 서비스가 시작되었습니다.", _
        "시스템|위험|2013-05-14 오전 8:59:51|Microsoft-Windows-Kernel-Power|41|(63)|시스템이 완전히 종료되기 전에 다시 부팅되었습니다. 이 오류는 시스템이 응답하지 않거나 충돌하거나 예기치 않게 전원이 꺼진 경우에 발생할 수 있습니다.", _
        "시스템|오류|2013-05-14 오전 9:00:31|Service Control Manager|7000|없음|서비스를 시작하지 못했습니다. 서비스가 시작 또는 컨트롤 요청에 적시에 응답하지 않았습니다.", _
        "시스템|경고|2013-05-14 오전 9:02:15|Microsoft-Windows-DNS-Client|1014|없음|이름 확인 시간이 초과되었습니다. 구성된 DNS 서버가 응답하지 않았습니다.", _
        "Forwarded Events|정보|2013-05-14 오전 9:15:00|Service Control Manager|7036|없음|Windows Update 서비스가 실행 중 상태로 전환되었습니다.", _
        "Forwarded Events|경고|2013-05-14 오전 9:47:21|Microsoft-Windows-Time-Service|36|없음|시간 서비스가 86400초 동안 시스템 시간을 동기화하지 못했습니다."}
        ' Paired by position with the children of the Windows 로그 node, so their entries must line
        ' up with that node's children.
        Dim vType() As String = {"관리", "관리", "운영", "관리", "운영"}
        Dim vSize() As String = {"1.07 MB", "20.00 MB", "68 KB", "1.07 MB", "68 KB"}

        vdgView = New DataView

        Dim vDataTable As New DataTable("event")
        ' idx is typed Int32, so "idx=" filters compare numbers. The other columns default to
        ' strings.
        vDataTable.Columns.Add("idx", Type.GetType("System.Int32"))
        vDataTable.Columns.Add("Part")
        vDataTable.Columns.Add("Kind")
        vDataTable.Columns.Add("EventID")
        vDataTable.Columns.Add("Org")
        vDataTable.Columns.Add("value")
        vDataTable.Columns.Add("date")
        vDataTable.Columns.Add("Area")
        vDataTable.Columns.Add("name")
        vDataTable.Columns.Add("Copy")
        vDataTable.Columns.Add("Filter")
        vdgView.Table = vDataTable

        For i = 0 To vData.Length - 1
            Dim vF() As String = Split(vData(i), "|")
            ' The field order differs from the column order. For example, the first event becomes
            ' idx 1, Kind "응용 프로그램", EventID "1033", Org "MsiInstaller", value holding the
            ' description, the date, Area "없음", name "정보" and Copy 0.
            vDataTable.Rows.Add(i + 1, "Log", vF(0), vF(4), vF(3), vF(6), vF(2), vF(5), vF(1), 0, "")
        Next

        '--> 로그마다 속성 행 하나, 목록 행 하나
        Dim tnode As TreeNode = tvLeft.Nodes(0).Nodes(0)
        ' Event counts match only when the child node texts equal the Kind values above.
        For i = 0 To tnode.Nodes.Count - 1
            ' Prop rows continue the numbering after the 15 events, so the first one gets idx 16.
            vDataTable.Rows.Add(vDataTable.Rows.Count + 1, "Prop", tnode.Nodes(i).Text, "", "", "", "", "", "", 0, "")
            tnode.Nodes(i).Tag = ""
            ' Single quotes are doubled so that a log name containing an apostrophe still forms a
            ' valid filter expression.
            vdgView.RowFilter = "part='Log' and kind='" & Replace(tnode.Nodes(i).Text, "'", "''") & "'"
            ' With the filter set, vdgView.Count is the number of events in that log; for example,
            ' it is 4 for 응용 프로그램.
            lvLevel1.Items.Add(New ListViewItem(New String() {tnode.Nodes(i).Text, vType(i), vdgView.Count, vSize(i)}))
            vdgView.RowFilter = ""
        Next

        ' Selecting Windows 로그 raises AfterSelect, which shows lvLevel1.
        tvLeft.SelectedNode = tnode
        tnode.Expand()
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Windows 로그 shows the logs (lvLevel1); a log shows its events (lvlevel2) that its filter,
    ''' kept in the node's Tag, lets through.
    ''' </summary>
    Private Sub tvLeft_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        Dim i As Integer
        Dim tnode As TreeNode = tvLeft.SelectedNode

        ' Both lists are hidden and undocked first, so at most one is ever docked. A node at any
        ' other level, such as the root, shows neither list.
        lvLevel1.Visible = False
        lvLevel1.Dock = DockStyle.None
        lvlevel2.Visible = False
        lvlevel2.Dock = DockStyle.None

        If tnode.Level = 1 Then
            lvLevel1.Dock = DockStyle.Fill
            lvLevel1.Visible = True
        ElseIf tnode.Level = 2 Then
            lvlevel2.Items.Clear()
            Dim vFilter() As String = Split(tnode.Tag, "|")
            ' One slot for each column of lvlevel2; slots 0 to 4 are filled. The same array is
            ' reused for every row because each ListViewItem takes its texts when it is built.
            Dim vItem(lvlevel2.Columns.Count - 1) As String
            vdgView.RowFilter = "part='Log' and kind='" & Replace(tnode.Text, "'", "''") & "'"
            For i = 0 To vdgView.Count - 1
                vItem(0) = vdgView.Item(i).Item("name").ToString
                ' An empty filter keeps every event; otherwise the level's first two letters must
                ' be one of the filter's slots.
                If tnode.Tag = "" Or Array.IndexOf(vFilter, Microsoft.VisualBasic.Left(vItem(0), 2)) >= 0 Then
                    vItem(1) = vdgView.Item(i).Item("date").ToString
                    vItem(2) = vdgView.Item(i).Item("Org").ToString
                    vItem(3) = vdgView.Item(i).Item("EventID").ToString
                    vItem(4) = vdgView.Item(i).Item("Area").ToString
                    Dim lvItem As New ListViewItem(vItem)
                    ' Keeps the event's idx on the list item.
                    lvItem.Tag = vdgView.Item(i).Item("idx").ToString
                    lvlevel2.Items.Add(lvItem)
                End If
            Next
            ' Clears the filter so the view shows every row again.
            vdgView.RowFilter = ""
            lvlevel2.Dock = DockStyle.Fill
            lvlevel2.Visible = True
        End If
    End Sub

    Private Sub mnuActionFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionFilter.Click
        ' Level 2 is a single log. The root and Windows 로그 nodes open no dialog.
        If tvLeft.SelectedNode.Level = 2 Then
            frmFilter.ShowDialog(Me)
        End If
    End Sub

    Private Sub mnuActionProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionProp.Click
        If tvLeft.SelectedNode.Level = 2 Then
            frmProp.ShowDialog(Me)
        End If
    End Sub

    Private Sub mnuActionEvent_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuActionEvent.Click, lvlevel2.DoubleClick
        ' frmEvent opens on the selected event of the shown log.
        If tvLeft.SelectedNode.Level = 2 And lvlevel2.SelectedItems.Count > 0 Then
            frmEvent.ShowDialog(Me)
        End If
    End Sub

End Class
