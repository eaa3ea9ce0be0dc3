' The form keeps every site's settings in one in-memory DataTable, viewed through vdgView, and
' shows them in a tree of server, application pools and sites. Selecting a site node shows the web
' or FTP feature list. Double-clicking a feature hides all feature panels, docks the panel at the
' same list index, and loads that feature's value1 string for the selected site into the panel's
' controls, using a built-in default when the string is empty. Leaving a node calls subItemSaveFTP
' or subItemSaveWeb first, and renaming a site rewrites its rows. Stored values put vSpl1 between
' groups, with vSpl0 or "|" between fields inside a group.
Imports System.Net.Sockets
Imports lunaHTTP.cls_IIS
Imports System.Web
Partial Public Class frmMain
    Inherits Form

    ''' <summary>
    ''' Closing this form turns mdiMain.Timer1 back on.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Builds the settings table and its view, the tree and both feature lists, then adds the
    ''' default site. The site is added last, after vdgView and the tree's container nodes exist.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vTable As New DataTable
        Dim vNode As TreeNode
        Dim i As Integer
        '기능 목록 (항목 순서 = 기능 페이지 순서)
        Dim vWeb() As String = {".NET 권한 부여 규칙", ".NET 사용자", ".NET 신뢰 수준", ".NET 역활", ".NET 오류 페이지", ".NET 전역화", ".NET 컴파일", _
                                ".NET 프로필", "SMTP 전자 메일", "공급자", "세션 상태", "연결 문자열", "응용 프로그램 설정", "컴퓨터 키", "페이지 및 컨트롤", _
                                "ASP", "HTTP 응답 헤더", "IP 주소 및 도메인 제한", "ISAPI 필터", "MIME 형식", "SSL 설정", "기본 문서", "디렉터리 검색", "로깅", "모듈", _
                                "압축", "오류 페이지", "요청 필터링", "인증", "처리기 매핑", "츨력 캐시", "구성 편집기"}
        ' The position of each name in vWeb and vFTP is the list item index, and the double-click
        ' handlers use that index to pick the panel and the Select Case branch. Reordering a name
        ' moves it to another panel.
        Dim vFTP() As String = {"FTP IPv4 주소 및 도메인 제한", "FTP SSL 설정", "FTP 권한 부여 규칙", "FTP 디렉터리 검색", "FTP 로깅", "FTP 메세지", "FTP 방화벽 지원", _
                                "FTP 사용자 격리", "FTP 요청 필터링", "FTP 인증", "FTP 현재 세션", "구성 편집기"}

        '사이트 정보 테이블
        vTable.Columns.Add("idx", GetType(Int32))
        ' Every column except idx is a string. A row with an empty name is a site's main row, and
        ' the rename handler edits its value1. The other rows hold one feature each, found by name
        ' plus Site.
        For Each vCol As String In New String() {"Part", "Site", "Group", "name", "State", "value1", "value2", "value3", "value4"}
            vTable.Columns.Add(vCol)
        Next
        ' All lookups in this form set RowFilter on this shared view, read the matching rows, then
        ' reset the filter to "".
        vdgView = New DataView(vTable)

        '서버 > 응용 프로그램 풀, 사이트
        vNode = tvLeft.Nodes.Add(My.Computer.Name, My.Computer.Name, 0, 0)
        ' AfterSelect and MouseUp find these two nodes by child index: 0 is the application pools
        ' node and 1 is the sites node. Keep them in this order.
        vNode.Nodes.Add("응용 프로그램 풀", "응용 프로그램 풀", 1, 1)
        vNode.Nodes.Add("사이트", "사이트", 2, 2)

        ' The property grid edits vclsWeb16 directly. The ASP page, feature index 15, writes the
        ' stored fields into its properties.
        vclsWeb16 = New clsWeb16
        proGrid16.SelectedObject = vclsWeb16

        ' The string ends with vbCrLf, so Split leaves an empty last element. The nine entries
        ' become ten elements, and the MIME loop stops at Length - 2 to skip the empty one.
        vMimeS = Split(".css|text/css" & vbCrLf & ".gif|image/gif" & vbCrLf & ".htm|text/html" & vbCrLf & ".html|text/html" & vbCrLf & _
                       ".jpg|image/jpeg" & vbCrLf & ".js|application/x-javascript" & vbCrLf & ".png|image/png" & vbCrLf & _
                       ".txt|text/plain" & vbCrLf & ".xml|text/xml" & vbCrLf, vbCrLf)

        For i = 0 To vWeb.Length - 1
            ' Items 0 to 14 go into group 0, 15 to 30 into group 1 and 31 into group 2. For
            ' example, "ASP" at index 15 lands in group 1 and "구성 편집기" at 31 in group 2.
            lvWeb.Items.Add(New ListViewItem(vWeb(i), i, lvWeb.Groups(IIf(i < 15, 0, IIf(i < 31, 1, 2)))))
        Next
        For i = 0 To vFTP.Length - 1
            ' FTP items 0 to 10 go into group 0 and the last item, index 11, into group 1.
            lvFTP.Items.Add(New ListViewItem(vFTP(i), i, lvFTP.Groups(IIf(i < 11, 0, 1))))
        Next

        subWebSiteAdd("Default Web Site", "")
        tvLeft.ExpandAll()
        ' Selecting the root raises BeforeSelect, which returns at once because no node is
        ' selected yet. It then raises AfterSelect, which shows lvMain.
        tvLeft.SelectedNode = vNode
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any tree selection closes an open feature page and returns to the main panel. Which list
    ''' appears depends on the node's level and index, or on a "web"/"ftp" Tag for site nodes.
    ''' </summary>
    Private Sub tvLeft_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles tvLeft.AfterSelect
        panSub.Dock = DockStyle.None
        panSub.Visible = False
        panMain.Dock = DockStyle.Fill
        panMain.Visible = True
        lblTitle.Text = e.Node.Text

        lvMain.Visible = (e.Node.Level = 0)
        ' A level-1 node at index 0 is the pools node and at index 1 the sites node. Deeper nodes
        ' fail both tests and show only the list their Tag selects.
        lvApp.Visible = (e.Node.Level = 1 And e.Node.Index = 0)
        lvSite.Visible = (e.Node.Level = 1 And e.Node.Index = 1)
        lvWeb.Visible = (e.Node.Tag = "web")
        lvFTP.Visible = (e.Node.Tag = "ftp")
        ' The site list is rebuilt only when it is the visible list.
        If lvSite.Visible Then subSiteList()
    End Sub

    '기능 페이지를 떠날 때 변경 내용 저장 확인
    Private Sub tvLeft_BeforeSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewCancelEventArgs) Handles tvLeft.BeforeSelect
        ' On the first selection there is no previous node, so nothing is saved.
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub
        ' The node being left, not the new one, decides the save routine. Every node without the
        ' "ftp" tag, including the root and the pools node, goes through subItemSaveWeb.
        If tvLeft.SelectedNode.Tag = "ftp" Then
            subItemSaveFTP()
        Else
            subItemSaveWeb()
        End If
        ' After the save, vActiveidx no longer points at the row of the page that was just left.
        vActiveidx = 0
    End Sub

    ''' <summary>
    ''' Right-clicking first selects the node under the pointer, which runs the save in
    ''' BeforeSelect. The chosen menu then acts on that node.
    ''' </summary>
    Private Sub tvLeft_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvLeft.MouseUp
        If e.Button <> Windows.Forms.MouseButtons.Right Then Exit Sub
        Dim vNode As TreeNode = tvLeft.GetNodeAt(e.X, e.Y)
        If IsNothing(vNode) Then Exit Sub

        tvLeft.SelectedNode = vNode
        If vNode.Level = 0 Then
            cmenu.Show(tvLeft, e.Location)
        ElseIf vNode.Tag = "web" Then
            mnuweb.Show(tvLeft, e.Location)
        ElseIf vNode.Tag = "ftp" Then
            mnuftp.Show(tvLeft, e.Location)
        ElseIf vNode.Index = 1 Then
            dmenu.Show(tvLeft, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' Renames a site. LabelEdit is switched off before any check, so every exit leaves the tree
    ''' non-editable. A Nothing label means the text was not changed, and the rows are left alone.
    ''' </summary>
    Private Sub tvLeft_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.NodeLabelEditEventArgs) Handles tvLeft.AfterLabelEdit
        Dim vi As Integer
        Dim vS() As String
        tvLeft.LabelEdit = False
        If IsNothing(e.Label) Then Exit Sub

        ' Blank or space-only names are refused. CancelEdit keeps the old node text.
        If Trim(e.Label) = "" Then
            MsgBox("사이트 이름을 지정해야 합니다.", MsgBoxStyle.Critical, "이름 바꾸기")
            e.CancelEdit = True
            Exit Sub
        End If
        ' A name is a duplicate only if it matches a sibling's text exactly, case included. The
        ' node being edited is skipped, so keeping the same name passes.
        For Each vNode As TreeNode In e.Node.Parent.Nodes
            If vNode IsNot e.Node And vNode.Text = e.Label Then
                MsgBox("이 이름을 가진 사이트가 이미 있습니다.", MsgBoxStyle.Critical, "이름 바꾸기")
                e.CancelEdit = True
                Exit Sub
            End If
        Next

        '사이트의 행과 value1 의 이름 필드 (웹 9, FTP 7)
        vdgView.RowFilter = "site='" & Replace(e.Node.Text, "'", "''") & "'"
        ' The matching rows are copied out before the filter is cleared. Writing to Site would
        ' otherwise drop rows out of the filtered view while the loop is still reading it.
        Dim vRows(vdgView.Count - 1) As DataRow
        For vi = 0 To vdgView.Count - 1
            vRows(vi) = vdgView(vi).Row
        Next
        vdgView.RowFilter = ""
        For Each vRow As DataRow In vRows
            ' Only the main row, with an empty name, carries the site name inside value1. For
            ' example, a web value1 with ten "|" fields gets field 9 replaced and is joined back
            ' with the other nine unchanged.
            If vRow("name").ToString = "" Then
                vS = Split(vRow("value1").ToString, "|")
                If e.Node.Tag = "ftp" Then vS(7) = e.Label Else vS(9) = e.Label
                vRow("value1") = Join(vS, "|")
            End If
            ' Feature rows are found by Site, so every row of the site, not just the main row,
            ' gets the new name.
            vRow("Site") = e.Label
        Next
        ' The node text changes when the edit ends uncancelled, but Name, the node key, is set
        ' here to keep key lookups matching.
        e.Node.Name = e.Label
    End Sub

    Private Sub lvWeb_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' The Open entries are hidden when no feature is selected, because opening needs a
            ' selected item.
            If lvWeb.SelectedItems.Count < 1 Then
                mnuweb2Open.Visible = False
                toolmnuweb2Open.Visible = False
            Else
                mnuweb2Open.Visible = True
                toolmnuweb2Open.Visible = True
            End If
            mnuweb2.Show(lvWeb, New Point(e.X, e.Y))
        End If
    End Sub


    ''' <summary>
    ''' Opens an FTP feature page. The selected item's index picks both the panel in ctrlarr and the
    ''' branch that reads the stored value.
    ''' </summary>
    Private Sub lvFTP_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFTP.MouseDoubleClick
        Dim i As Integer
        Dim tempStr As String()
        Dim vTempS As String
        If lvFTP.SelectedItems.Count < 1 Then Exit Sub
        panMain.Dock = DockStyle.None
        panMain.Visible = False
        panSub.Dock = DockStyle.Fill
        panSub.Visible = True

        Dim vSel As String = lvFTP.SelectedItems(0).Text

        Dim ctrlarr As Control() = New Control() {tpanFTP1, panFTP2, tpanFTP3, panFTP4, panFTP5, panFTP6, panFTP7, panFTP8, tpanFTP9, tpanFTP10, tpanFTP11, panFTP12}
        Dim sel As Integer = lvFTP.SelectedItems(0).Index
        Dim len As Integer = ctrlarr.Length
        ' FTP and web panels both sit in panSub. Both sets are undocked and hidden so that only
        ' the chosen panel fills it.
        For i = 0 To len - 1
            If ctrlarr(i).Visible Then
                ctrlarr(i).Dock = DockStyle.None
                ctrlarr(i).Visible = False
            End If
        Next
        ' Entries are in feature-list order, not in the order of the numbers in their names. For
        ' example, web index 17 opens tpanWeb32 and index 15 opens tpanWeb16.
        Dim web_ctrlarr As Control() = New Control() {tpanWeb1, tpanWeb2, panWeb3, tpanWeb4, tpanWeb5, panweb6, panWeb7, panWeb8, _
                                                      panWeb9, panWeb10, panWeb11, panWeb12, _
                                                      panWeb13, panWeb14, panWeb15, tpanWeb16, tpanWeb17, tpanWeb32, _
                                                      tpanWeb18, tpanWeb19, panWeb20, tpanWeb21, panWeb22, panWeb23, _
                                                      tpanWeb24, panWeb25, tpanWeb26, tpanWeb27, tpanWeb28, tpanWeb29, tpanWeb30, panWeb31}

        len = web_ctrlarr.Length
        For i = 0 To len - 1
            If web_ctrlarr(i).Visible Then
                web_ctrlarr(i).Dock = DockStyle.None
                web_ctrlarr(i).Visible = False
            End If
        Next

        ' Any exception while filling controls is discarded, so a stored value with too few fields
        ' leaves the panel partly filled.
        Try
            ctrlarr(sel).Dock = DockStyle.Fill
            ctrlarr(sel).Visible = True

            vActiveSel = sel

            ' Quotes are doubled so that a name such as a'b becomes the filter literal 'a''b'.
            ' Only the first row matching the feature and the selected site's text is used.
            vdgView.RowFilter = "name='" & Replace(vSel, "'", "''") & "' and Site='" & Replace(tvLeft.SelectedNode.Text, "'", "''") & "'"
            If vdgView.Count > 0 Then
                vActiveidx = vdgView(0)("idx").ToString

                vTempS = vdgView(0)("Value1").ToString

                ' An empty stored value takes this page's default. Pages whose default is also
                ' empty skip the loading branch below.
                If vTempS = "" Then
                    Select Case sel
                        Case 0
                            vTempS = ""
                        Case 1
                            ' The three groups load as comFTP2SSL index 0, rdoFTP2A and chkFTP2E
                            ' unchecked.
                            vTempS = "0" & vSpl1 & "0" & vSpl1 & "0"
                        Case 2
                            vTempS = ""
                        Case 3
                            vTempS = ""
                        Case 4
                            ' The first group is split by vSpl0, and the loader reads fields 1 to
                            ' 6 of it. Here that gives the path, encoding 0, rdoFTP5A, day index
                            ' 1, an empty size and chkFTP5Use unchecked. The second group goes
                            ' unparsed into btnFTP5LogType.Tag.
                            vTempS = "0" & vSpl0 & "C:\inetpub\logs\LogFiles" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & vSpl0 & "0" & vSpl1 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0"
                        Case 5
                            vTempS = ""
                        Case 6
                            ' Field 0, "0-0", goes into txtFTP7Port, and the empty field after
                            ' vSpl1 goes into txtFTP7IP.
                            vTempS = "0-0" & vSpl1
                        Case 7
                            vTempS = "0"
                        Case 8
                            vTempS = ""
                        Case 9
                            ' Each vSpl1 group becomes one row in lvFTP10 through subWebListSet.
                            vTempS = "기본 인증|사용 안 함|기본 제공" & vSpl1 & "익명 인증|사용 안 함|기본 제공"
                    End Select
                End If
                If vTempS <> "" Then
                    tempStr = Split(vTempS, vSpl1)
                    Select Case sel
                        Case 0
                            subWebListSet(lvFtp1, tempStr)
                        Case 1
                            ' Val returns 0 for text that does not start with a number, so a
                            ' malformed field selects the first option or leaves a box unchecked.
                            comFTP2SSL.SelectedIndex = Val(tempStr(0))
                            If Val(tempStr(1)) = 0 Then
                                rdoFTP2A.Checked = True
                            ElseIf Val(tempStr(1)) = 1 Then
                                rdoFTP2B.Checked = True
                            Else
                                rdoFTP2C.Checked = True
                            End If
                            If Val(tempStr(2)) = 1 Then
                                chkFTP2E.Checked = True
                            Else
                                chkFTP2E.Checked = False
                            End If
                        Case 2
                            subWebListSet(lvFTP3, tempStr)
                        Case 3
                            If Val(tempStr(0)) = 0 Then
                                rdoFTP4A1.Checked = True
                            Else
                                rdoFTP4A2.Checked = True
                            End If
                            If Val(tempStr(1)) = 0 Then
                                chkFTP4B1.Checked = False
                            Else
                                chkFTP4B1.Checked = True
                            End If
                            If Val(tempStr(2)) = 0 Then
                                chkFTP4B2.Checked = False
                            Else
                                chkFTP4B2.Checked = True
                            End If
                            If Val(tempStr(3)) = 0 Then
                                chkFTP4B3.Checked = False
                            Else
                                chkFTP4B3.Checked = True
                            End If
                        ' Field 0 of the first group is not read on this page. The web logging
                        ' page reads the same field as its log type.
                        Case 4
                            Dim subtmp As String()
                            subtmp = Split(tempStr(0), vSpl0)
                            txtFTP5Dir.Text = subtmp(1)
                            comFTP5Encode.SelectedIndex = Val(subtmp(2))
                            If Val(subtmp(3)) = 0 Then
                                rdoFTP5A.Checked = True
                            ElseIf Val(subtmp(3)) = 1 Then
                                rdoFTP5B.Checked = True
                            Else
                                rdoFTP5C.Checked = True
                            End If
                            comFTP5Day.SelectedIndex = Val(subtmp(4))
                            txtFTP5Size.Text = subtmp(5)
                            If Val(subtmp(6)) = 1 Then
                                chkFTP5Use.Checked = True
                            Else
                                chkFTP5Use.Checked = False
                            End If
                            btnFTP5LogType.Tag = tempStr(1)
                        Case 5
                            ' Val gives a number, and the "1" on the right is converted and
                            ' compared numerically.
                            If Val(tempStr(0)) = "1" Then
                                chkFTP6A1.Checked = True
                            Else
                                chkFTP6A1.Checked = False
                            End If
                            If Val(tempStr(1)) = "1" Then
                                chkFTP6A2.Checked = True
                            Else
                                chkFTP6A2.Checked = False
                            End If
                            If Val(tempStr(2)) = "1" Then
                                chkFTP6A3.Checked = True
                            Else
                                chkFTP6A3.Checked = False
                            End If
                            ' Messages are stored with "<br>" in place of line breaks and turned
                            ' back into vbNewLine for the text boxes.
                            txtFTP6Banner.Text = Replace(tempStr(3), "<br>", vbNewLine)
                            txtFTP6Start.Text = Replace(tempStr(4), "<br>", vbNewLine)
                            txtFTP6End.Text = Replace(tempStr(5), "<br>", vbNewLine)
                            txtFTP6Cnn.Text = Replace(tempStr(6), "<br>", vbNewLine)
                        Case 6
                            txtFTP7Port.Text = tempStr(0)
                            txtFTP7IP.Text = tempStr(1)
                        Case 7
                            ' A value outside 0 to 4 falls back to the first option, the same as
                            ' 0.
                            If Val(tempStr(0)) = "0" Then
                                rdoFTP81.Checked = True
                            ElseIf Val(tempStr(0)) = "1" Then
                                rdoFTP82.Checked = True
                            ElseIf Val(tempStr(0)) = "2" Then
                                rdoFTP83.Checked = True
                            ElseIf Val(tempStr(0)) = "3" Then
                                rdoFTP84.Checked = True
                            ElseIf Val(tempStr(0)) = "4" Then
                                rdoFTP85.Checked = True
                            Else
                                rdoFTP81.Checked = True
                            End If
                        Case 8

                        Case 9
                            subWebListSet(lvFTP10, tempStr)
                        Case 10

                    End Select
                Else
                    ' With no value, only these two list pages are cleared. Controls on the other
                    ' pages keep whatever they showed before.
                    Select Case sel
                        Case 0
                            lvFtp1.Items.Clear()
                        Case 9
                            lvFTP10.Items.Clear()
                    End Select
                End If

                ' The string actually loaded is recorded, including a default that was substituted
                ' for an empty value.
                vActiveValue = vTempS
            End If
            vdgView.RowFilter = ""
        Catch ex As Exception
        End Try

    End Sub

    Private Sub lvFTP_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFTP.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            If lvFTP.SelectedItems.Count < 1 Then
                mnuftp2Open.Visible = False
                toolmnuftp2Open.Visible = False
            Else
                mnuftp2Open.Visible = True
                toolmnuftp2Open.Visible = True
            End If
            mnuftp2.Show(lvFTP, New Point(e.X, e.Y))
        End If
    End Sub

    ''' <summary>
    ''' Opens a web feature page using the same steps as the FTP handler. Here web_ctrlarr supplies
    ''' the panel and the index picks the branch below.
    ''' </summary>
    Private Sub lvWeb_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb.MouseDoubleClick
        Dim i As Integer
        If lvWeb.SelectedItems.Count < 1 Then Exit Sub


        panMain.Dock = DockStyle.None
        panMain.Visible = False
        panSub.Dock = DockStyle.Fill
        panSub.Visible = True

        Dim vSel As String = lvWeb.SelectedItems(0).Text

        Dim web_ctrlarr As Control() = New Control() {tpanWeb1, tpanWeb2, panWeb3, tpanWeb4, tpanWeb5, panweb6, panWeb7, panWeb8, _
                                              panWeb9, panWeb10, panWeb11, panWeb12, _
                                              panWeb13, panWeb14, panWeb15, tpanWeb16, tpanWeb17, tpanWeb32, _
                                              tpanWeb18, tpanWeb19, panWeb20, tpanWeb21, panWeb22, panWeb23, _
                                              tpanWeb24, panWeb25, tpanWeb26, tpanWeb27, tpanWeb28, tpanWeb29, tpanWeb30, panWeb31}

        Dim sel As Integer = lvWeb.SelectedItems(0).Index
        Dim ctrlarr As Control()
        ctrlarr = New Control() {tpanFTP1, panFTP2, tpanFTP3, panFTP4, panFTP5, panFTP6, panFTP7, panFTP8, tpanFTP9, tpanFTP10, tpanFTP11, panFTP12}
        Dim len As Integer = web_ctrlarr.Length
        For i = 0 To len - 1
            If web_ctrlarr(i).Visible Then
                web_ctrlarr(i).Dock = DockStyle.None
                web_ctrlarr(i).Visible = False
            End If
        Next
        len = ctrlarr.Length
        For i = 0 To len - 1
            If ctrlarr(i).Visible Then
                ctrlarr(i).Dock = DockStyle.None
                ctrlarr(i).Visible = False
            End If
        Next
        Try
            web_ctrlarr(sel).Dock = DockStyle.Fill
            web_ctrlarr(sel).Visible = True

            vActiveSel = sel

            vdgView.RowFilter = "name='" & Replace(vSel, "'", "''") & "' and Site='" & Replace(tvLeft.SelectedNode.Text, "'", "''") & "'"
            If vdgView.Count > 0 Then
                vActiveidx = vdgView(0)("idx").ToString

                Dim vTempS As String = vdgView(0)("Value1").ToString

                If vTempS = "" Then
                    Select Case sel
                        Case 31

                        Case 32
                        Case 0
                        Case 8
                            vTempS = ""
                        Case 10
                            ' The eleven fields match tempStr(0) to (10) in the loader. They give
                            ' rdoWeb11B, the two connection strings with their timeouts 10 and 30,
                            ' cookie mode index 1, the cookie name with time 20, chkWeb11E and
                            ' chkWeb11Cook unchecked, and chkWeb11 checked.
                            vTempS = "1" & vSpl1 & "tcpip=loopback:42424" & vSpl1 & "10" & vSpl1 & "data source=localhost;Integrated Security=SSPI" & vSpl1 & "30" & vSpl1 & "0" & vSpl1 & "1" & vSpl1 & "ASP.NET_SessionId" & vSpl1 & "20" & vSpl1 & "0" & vSpl1 & "1"
                        Case 15
                            ' Twelve fields, loaded in order into vclsWeb16.A2 through A13.
                            vTempS = "True" & vSpl1 & "0" & vSpl1 & "True" & vSpl1 & "True" & vSpl1 & "0" & vSpl1 & "00:01:30" & vSpl1 & "00:00:00" & vSpl1 & "4194304" & vSpl1 & "True" & vSpl1 & "True" & vSpl1 & "00:20:00" & vSpl1 & "4294967295"
                        Case 16
                            vTempS = "X-Powered-By|ASP.NET|상속됨"
                        Case 17
                            vTempS = ""
                        Case 18
                            vTempS = ""
                        Case 19
                            ' This default adds one extra row. The loader always lists the nine
                            ' built-in vMimeS types first.
                            vTempS = ".zip|application/x-zip-compressed|상속됨"
                        Case 20
                            vTempS = ""
                        Case 21
                            ' Four vSpl1 groups, so lvWeb21 gets four rows.
                            vTempS = "Default.htm|상속됨" & vSpl1 & "Default.asp|상속됨" & vSpl1 & "index.htm|상속됨" & vSpl1 & "index.html|상속됨"
                        Case 22
                            vTempS = ""
                        Case 23
                            ' Same layout as the FTP logging default, except that field 0 is read
                            ' here. Its value "2" selects comWeb23LogType index 2.
                            vTempS = "2" & vSpl0 & "%SystemDrive%\inetpub\logs\LogFiles" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & vSpl0 & "0" & vSpl1 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0" & vSpl0 & "1" & vSpl0 & "0" & vSpl0 & "0"
                        Case 24
                            vTempS = ""
                        Case 25
                            vTempS = ""
                        Case 26
                            ' Nine groups, each with a status code, a path and a type, become nine
                            ' rows in lvWeb26.
                            vTempS = "401|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\401.htm|파일" & vSpl1
                            vTempS += "403|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\403.htm|파일" & vSpl1
                            vTempS += "404|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\404.htm|파일" & vSpl1
                            vTempS += "405|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\405.htm|파일" & vSpl1
                            vTempS += "406|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\406.htm|파일" & vSpl1
                            vTempS += "412|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\412.htm|파일" & vSpl1
                            vTempS += "500|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\500.htm|파일" & vSpl1
                            vTempS += "501|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\501.htm|파일" & vSpl1
                            vTempS += "502|%SystemDrive%\inetpub\custerr\<LANGUAGE-TAG>\502.htm|파일"
                        Case 27
                            vTempS = ""
                        Case 28
                            ' Three groups become three rows in lvWeb28. The first two rows have
                            ' an empty third column.
                            vTempS = "ASP.NET 가장|사용 안 함|" & vSpl1 & _
                                     "익명 인증|사용|" & vSpl1 & _
                                     "폼 인증|사용 안 함|HTTP 302 로그인/리디렉션"
                        Case 29

                        Case 30

                    End Select
                End If
                If vTempS <> "" Then
                    Dim tempStr As String()
                    tempStr = Split(vTempS, vSpl1)
                    Select Case sel
                        Case 0
                            subWebListSet(lvWeb1, tempStr)
                        Case 8
                            ' The SMTP page has an empty default, so this runs only with a stored
                            ' value and needs at least eight fields. Choosing rdoWeb9A enables
                            ' panWeb9A and disables txtWeb9B, and rdoWeb9B does the reverse.
                            txtWeb9Email.Text = tempStr(0)
                            If Val(tempStr(1)) = 0 Then
                                rdoWeb9A.Checked = True
                                panWeb9A.Enabled = True
                                txtWeb9B.Enabled = False
                            Else
                                rdoWeb9B.Checked = True
                                panWeb9A.Enabled = False
                                txtWeb9B.Enabled = True
                            End If
                            txtWeb9AServer.Text = tempStr(2)
                            ' When chkweb9A is checked, the server box is disabled. It is editable
                            ' only when the box is unchecked.
                            If Val(tempStr(3)) = 0 Then
                                chkweb9A.Checked = False
                                txtWeb9AServer.Enabled = True
                            Else
                                chkweb9A.Checked = True
                                txtWeb9AServer.Enabled = False
                            End If
                            txtWeb9Port.Text = tempStr(4)
                            ' Only the third option, any value other than 0 or 1, enables the
                            ' txtWeb9Cer box.
                            If Val(tempStr(5)) = 0 Then
                                rdoWeb9A1.Checked = True
                                txtWeb9Cer.Enabled = False
                            ElseIf Val(tempStr(5)) = 1 Then
                                rdoWeb9A2.Checked = True
                                txtWeb9Cer.Enabled = False
                            Else
                                rdoWeb9A3.Checked = True
                                txtWeb9Cer.Enabled = True
                            End If
                            txtWeb9Cer.Text = tempStr(6)
                            txtWeb9B.Text = tempStr(7)
                        Case 10
                            If Val(tempStr(0)) = 0 Then
                                rdoWeb11A.Checked = True
                            ElseIf Val(tempStr(0)) = 1 Then
                                rdoWeb11B.Checked = True
                            ElseIf Val(tempStr(0)) = 2 Then
                                rdoWeb11C.Checked = True
                            ElseIf Val(tempStr(0)) = 3 Then
                                rdoWeb11D.Checked = True
                            Else
                                rdoWeb11E.Checked = True
                            End If
                            ' subrdoCheck runs once the mode radio is set and before the mode's
                            ' text fields are filled.
                            subrdoCheck()
                            comWeb11D.Text = tempStr(1)
                            txtWeb11D.Text = tempStr(2)
                            comWeb11E.Text = tempStr(3)
                            txtWeb11E.Text = tempStr(4)
                            If Val(tempStr(5)) = 0 Then
                                chkWeb11E.Checked = False
                            Else
                                chkWeb11E.Checked = True
                            End If
                            comWeb11Cook.SelectedIndex = Val(tempStr(6))
                            txtweb11Cookname.Text = tempStr(7)
                            txtweb11CookTime.Text = tempStr(8)
                            If Val(tempStr(9)) = 0 Then
                                chkWeb11Cook.Checked = False
                            Else
                                chkWeb11Cook.Checked = True
                            End If
                            If Val(tempStr(10)) = 0 Then
                                chkWeb11.Checked = False
                            Else
                                chkWeb11.Checked = True
                            End If
                        Case 15

                            ' Field n goes to property A(n+2). Refresh makes the grid show the new
                            ' values of the object it already holds.
                            vclsWeb16.A2 = tempStr(0)
                            vclsWeb16.A3 = tempStr(1)
                            vclsWeb16.A4 = tempStr(2)
                            vclsWeb16.A5 = tempStr(3)
                            vclsWeb16.A6 = tempStr(4)
                            vclsWeb16.A7 = tempStr(5)
                            vclsWeb16.A8 = tempStr(6)
                            vclsWeb16.A9 = tempStr(7)
                            vclsWeb16.A10 = tempStr(8)
                            vclsWeb16.A11 = tempStr(9)
                            vclsWeb16.A12 = tempStr(10)
                            vclsWeb16.A13 = tempStr(11)
                            proGrid16.Refresh()
                        Case 16
                            subWebListSet(lvWeb17, tempStr)
                        Case 17
                            subWebListSet(lvWeb32, tempStr)
                        Case 18
                            subWebListSet(lvWeb18, tempStr)
                        Case 19
                            Dim k As Integer
                            Dim item_t As ListViewItem
                            Dim good As String()
                            lvWeb19.Items.Clear()
                            ' Built-in types are added with Tag "" and the inherited label as a
                            ' third column. Exit For also stops at any empty entry.
                            For k = 0 To vMimeS.Length - 2
                                If vMimeS(k) = "" Then Exit For
                                good = Split(vMimeS(k) & "|" & "상속됨", "|")
                                item_t = New ListViewItem(good)
                                item_t.Tag = ""
                                lvWeb19.Items.Add(item_t)
                            Next
                            ' Stored rows are split on "|" here, not on vSpl0, and get Tag "new"
                            ' to set them apart from the built-in rows.
                            For i = 0 To tempStr.Length - 1
                                Dim tempArr As String() = Split(tempStr(i), "|")
                                Dim Item As New ListViewItem(tempArr)
                                Item.Tag = "new"
                                lvWeb19.Items.Add(Item)
                            Next
                        Case 20


                        Case 21
                            subWebListSet(lvWeb21, tempStr)
                        Case 22


                        Case 23

                            Dim spl_t As String()
                            ' The first group holds the log type, folder, encoding, rollover
                            ' option, day, size and the use flag. The second group is kept
                            ' unparsed on btnWeb23LogType.Tag.
                            spl_t = Split(tempStr(0), vSpl0)
                            comWeb23LogType.SelectedIndex = Val(spl_t(0))
                            txtWeb23Dir.Text = spl_t(1)
                            comWeb23Encode.SelectedIndex = Val(spl_t(2))
                            If Val(spl_t(3)) = 0 Then
                                rdoWeb23A.Checked = True
                            ElseIf Val(spl_t(3)) = 1 Then
                                rdoWeb23B.Checked = True
                            Else
                                rdoWeb23C.Checked = True
                            End If
                            comWeb23Day.SelectedIndex = Val(spl_t(4))
                            txtWeb23Size.Text = spl_t(5)
                            If Val(spl_t(6)) = 1 Then
                                chkWeb23Use.Checked = True
                            Else
                                chkWeb23Use.Checked = False
                            End If
                            btnWeb23LogType.Tag = tempStr(1)
                        Case 24

                        Case 25

                        Case 26
                            subWebListSet(lvWeb26, tempStr)
                        Case 27

                        Case 28
                            subWebListSet(lvWeb28, tempStr)
                        Case 29

                        Case 30

                    End Select
                Else
                    Select Case sel
                        Case 0
                            lvWeb1.Items.Clear()
                        Case 16
                            lvWeb17.Items.Clear()
                        Case 17
                            lvWeb32.Items.Clear()
                        Case 18
                            lvWeb18.Items.Clear()
                        Case 20
                            lvWeb19.Items.Clear()
                        Case 21
                            lvWeb21.Items.Clear()
                        Case 26
                            lvWeb26.Items.Clear()
                        Case 28
                            lvWeb28.Items.Clear()
                    End Select
                End If

                vActiveValue = vTempS
            End If
            vdgView.RowFilter = ""
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Fills a list from an array of vSpl1 groups. The list is cleared first, then each element
    ''' becomes one row with its columns split on vSpl0. An empty array leaves the list empty.
    ''' </summary>
    Private Sub subWebListSet(ByVal lv As ListView, ByVal vTempS As String())
        Dim tempArr As String()
        lv.Items.Clear()
        For i = 0 To vTempS.Length - 1
            tempArr = Split(vTempS(i), vSpl0)
            Dim Item As New ListViewItem(tempArr)
            ' Rows loaded here get an empty Tag, the same mark the MIME page gives its built-in
            ' rows, as opposed to "new".
            Item.Tag = ""
            lv.Items.Add(Item)
        Next
    End Sub

End Class
