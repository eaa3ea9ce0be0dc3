Imports Dns = dorreVik

''' <summary>
''' Each test drives the dorreVik forms in-process by setting their controls and clicking their
''' buttons. Start opens the window and a Finally calls Quit to close it. Because Quit disposes the
''' My.Forms default instance, the next access creates a new one, so every test begins with no zones
''' (the first test checks that sum is 0).
''' </summary>
Public Class DorreVikTests

    ''' <summary>
    ''' Name-column text for rows that belong to the zone itself rather than to a named host: the
    ''' starting SOA and NS rows, and MX or HINFO records created with an empty host.
    ''' </summary>
    Private Const Parent As String = "(상위 폴더와 같음)"

    ''' <summary>
    ''' Showing the MDI parent and pumping messages lets its load code run before the test reads
    ''' anything. The default frmMain returned here is asserted in the first test to be that
    ''' parent's MDI child.
    ''' </summary>
    Private Function Start() As Dns.frmMain
        Dns.My.MyProject.Forms.mdiMain.Show() : Pump()
        Return Dns.My.MyProject.Forms.frmMain
    End Function

    ''' <summary>
    ''' Disposing the default mdiMain is enough to reset state, since My.Forms makes a fresh
    ''' instance when a disposed default form is accessed again.
    ''' </summary>
    Private Sub Quit()
        Dns.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' 0 정방향 조회 영역, 1 역방향 조회 영역, 2 조건부 전달자
    Private Function Folder(ByVal vMain As Dns.frmMain, ByVal i As Integer) As TreeNode
        ' Tree path: root node, then its first child (the server), then folder i under it.
        Return vMain.tvLeft.Nodes(0).Nodes(0).Nodes(i)
    End Function

    ' 동작 > 새 영역 on a folder: a zone name (forward) or a network ID (reverse); selects the new zone.
    Private Function NewZone(ByVal vMain As Dns.frmMain, ByVal i As Integer, ByVal vText As String) As TreeNode
        ' The New menu acts on the selected node: on folder 0 it opens frmNewA (zone name), on
        ' folder 1 frmNewB (network ID), as the casts below show.
        vMain.tvLeft.SelectedNode = Folder(vMain, i)
        ' Modal runs the first action and hands the dialog it opens to the second; pressing 확인
        ' there closes it and the new zone is added.
        Modal(Sub() vMain.mnuActionNew.PerformClick(),
              Sub(f)
                  If i = 0 Then
                      Dim a = DirectCast(f, Dns.frmNewA) : a.txtName.Text = vText : a.btnOk.PerformClick()
                  Else
                      Dim b = DirectCast(f, Dns.frmNewB) : b.txtIP.Text = vText : b.btnOk.PerformClick()
                  End If
              End Sub)
        ' The new zone is taken to be appended as the folder's last child. Selecting it puts its
        ' records in lvlevel2 and makes the record menus act on it.
        vMain.tvLeft.SelectedNode = Folder(vMain, i).Nodes.Cast(Of TreeNode)().Last()
        Return vMain.tvLeft.SelectedNode
    End Function

    ' The list as the user reads it: "name|kind|data" per row.
    Private Function Rows(ByVal lv As ListView) As String()
        ' Every subitem is joined, the first being the item's own text, so a three-column row
        ' becomes "name|kind|data". An empty data column still leaves the trailing "|", as in the
        ' SOA row "…|SOA(권한 시작)|".
        Return lv.Items.Cast(Of ListViewItem)().Select(
            Function(it) String.Join("|", it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
    End Function

    ' The zone's records after the tree reads them again.
    Private Function Records(ByVal vMain As Dns.frmMain) As String()
        ' Moving the selection to the parent and back makes the tree rebuild lvlevel2 from stored
        ' data, so the result shows what was saved and not just what a dialog appended to the
        ' list.
        Dim vZone = vMain.tvLeft.SelectedNode
        vMain.tvLeft.SelectedNode = vZone.Parent
        vMain.tvLeft.SelectedNode = vZone
        ' Skip(2) drops the SOA row and the zone's own NS row that every new zone starts with,
        ' leaving only the records a test added.
        Return Rows(vMain.lvlevel2).Skip(2).ToArray()
    End Function

    Private Sub SelectRow(ByVal lv As ListView, ByVal i As Integer)
        ' Clearing first ensures row i is the only selected row when the edit or delete action
        ' reads the selection.
        lv.SelectedItems.Clear()
        lv.Items(i).Selected = True
    End Sub

    ' Double-clicks row i of the zone's list; answer gets the editor it opens.
    Private Sub DoubleClick(ByVal vMain As Dns.frmMain, ByVal i As Integer, ByVal answer As Action(Of Form))
        SelectRow(vMain.lvlevel2, i)
        ' The row is chosen by the selection made just before. The event args only describe a
        ' left-button double click.
        Modal(Sub() Raise(vMain.lvlevel2, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 10, 10, 0)), answer)
    End Sub

    ' 다른 새 레코드: picks a kind and answers the dialog it opens, then closes the list.
    Private Sub OtherRecord(ByVal vMain As Dns.frmMain, ByVal vKind As String, ByVal answer As Action(Of Form))
        ' frmNewRecord stays open after its 확인 opens the chosen kind's dialog. The inner Modal
        ' answers that dialog, and the list is cancelled once it closes.
        Modal(Sub() vMain.emenuNewRecord.PerformClick(),
              Sub(f)
                  Dim r = DirectCast(f, Dns.frmNewRecord)
                  r.lstRecord.SelectedItem = vKind
                  Modal(Sub() r.btnOk.PerformClick(), answer)
                  r.btnCancel.PerformClick()
              End Sub)
    End Sub

    ''' <summary>
    ''' vExpect is the message box text shown after 확인, on success or failure. frmNewHost stays open
    ''' either way, so it is cancelled afterwards.
    ''' </summary>
    Private Sub AddHost(ByVal vMain As Dns.frmMain, ByVal vHost As String, ByVal vIP As String, ByVal vExpect As String)
        Modal(Sub() vMain.emenuNewHost.PerformClick(),
              Sub(f)
                  Dim d = DirectCast(f, Dns.frmNewHost)
                  d.txtHost.Text = vHost : d.txtIP.Text = vIP
                  Assert.Equal(vExpect, MsgAnswer(Sub() d.btnOk.PerformClick()))
                  d.btnCancel.PerformClick()
              End Sub)
    End Sub

    ''' <summary>
    ''' Only the mail server is filled in: with an empty host the record lands on the Parent row,
    ''' and the untouched rank shows as "[10]".
    ''' </summary>
    Private Sub NewMX(ByVal vMain As Dns.frmMain, ByVal vServer As String)
        Modal(Sub() vMain.emenuNewMX.PerformClick(),
              Sub(f)
                  Dim d = DirectCast(f, Dns.frmNewMX)
                  d.txtDName.Text = vServer : d.btnOk.PerformClick()
              End Sub)
    End Sub

    ' example.com with www (A), web (CNAME) and an MX, each from its menu item.
    Private Sub ForwardZoneWithRecords(ByVal vMain As Dns.frmMain)
        ' Afterwards the zone's rows are SOA, NS, www, web and MX at indexes 0 to 4. The
        ' double-click test counts on those positions.
        NewZone(vMain, 0, "example.com")
        AddHost(vMain, "www", "10.0.0.2", "www 호스트 레코드를 올바르게 만들었습니다.")
        Modal(Sub() vMain.emenuNewCname.PerformClick(),
              Sub(f)
                  Dim d = DirectCast(f, Dns.frmNewCname)
                  d.txtHost.Text = "web" : d.txtDName.Text = "www.example.com" : d.btnOk.PerformClick()
              End Sub)
        NewMX(vMain, "mail.example.com")
    End Sub

    ''' <summary>
    ''' vHost is only the final address part, for example "5" in the 10.0.0 zone. The dialog puts
    ''' the network prefix in front of it.
    ''' </summary>
    Private Sub NewPTR(ByVal vMain As Dns.frmMain, ByVal vHost As String, ByVal vName As String)
        Modal(Sub() vMain.fmenuNewPTR.PerformClick(),
              Sub(f)
                  Dim d = DirectCast(f, Dns.frmNewPTR)
                  d.txtHost.Text = vHost : d.txtDName.Text = vName : d.btnOk.PerformClick()
              End Sub)
    End Sub

    ''' <summary>
    ''' The address has to be added to the list with btnAdd before 확인. The properties test shows 확인
    ''' stays off until both a name and a listed address exist.
    ''' </summary>
    Private Sub AddNameServer(ByVal vAdd As Button, ByVal vName As String, ByVal vIP As String)
        Modal(Sub() vAdd.PerformClick(),
              Sub(f)
                  Dim n = DirectCast(f, Dns.frmPropNSEdit)
                  n.txtHname.Text = vName : n.txtIP.Text = vIP : n.btnAdd.PerformClick() : n.btnOk.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub StartsWithNoZonesThenFoldersListZonesAndZonesListRecords()
        Dim vMain = Start()
        Try
            Assert.Same(Dns.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            ' A fresh instance has no forward zones and no reverse zones.
            Assert.Equal(0, Folder(vMain, 0).Nodes.Count + Folder(vMain, 1).Nodes.Count)
            ' When the selection has no list to show, the right side shows panSubEtc. Here its
            ' title invites adding a new zone.
            Assert.True(vMain.panSubEtc.Visible)
            Assert.Equal("새 영역 추가", vMain.lblEtcTitle.Text)

            Dim vZone = NewZone(vMain, 0, "example.com")
            ' NewZone leaves the zone selected, so lvlevel2 shows the two starting rows: SOA with
            ' empty data and NS naming VALRIFENServer.
            Assert.Equal({Parent & "|SOA(권한 시작)|", Parent & "|NS(이름 서버)|VALRIFENServer"}, Rows(vMain.lvlevel2))
            ' Selecting a folder switches the right side to lvLevel1, which lists zones with their
            ' kind and state.
            vMain.tvLeft.SelectedNode = Folder(vMain, 0)
            Assert.True(vMain.lvLevel1.Visible)
            Assert.Equal({"example.com|표준 주 영역|실행 중"}, Rows(vMain.lvLevel1))

            ' The conditional forwarder folder has no list, only the etc panel with a different
            ' title.
            vMain.tvLeft.SelectedNode = Folder(vMain, 2)
            Assert.Equal("기능 제한", vMain.lblEtcTitle.Text)
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub NewForwardAndReverseZonesAreListedWithWhatWasChosen()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = Folder(vMain, 0)
            Modal(Sub() vMain.mnuActionNew.PerformClick(),
                  Sub(f)
                      Dim a = DirectCast(f, Dns.frmNewA)
                      ' 확인 starts disabled and is enabled by typing a name.
                      Assert.False(a.btnOk.Enabled)
                      a.txtName.Text = "example.com"
                      ' The zone file name is derived as name & ".dns".
                      Assert.Equal("example.com.dns", a.txtFile.Text)
                      ' The second kind button makes the list show 보조 영역 rather than 표준 주 영역.
                      a.rdoKind2.Checked = True
                      a.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"example.com|보조 영역|실행 중"}, Rows(vMain.lvLevel1))

            vMain.tvLeft.SelectedNode = Folder(vMain, 1)
            ' The reverse folder opens its New dialog through dmenuNew, not mnuActionNew.
            Modal(Sub() vMain.dmenuNew.PerformClick(),
                  Sub(f)
                      Dim b = DirectCast(f, Dns.frmNewB)
                      b.txtIP.Text = "10.0.0"
                      ' The network ID's parts are reversed before the suffix: "10.0.0" gives
                      ' 0.0.10, then ".in-addr.arpa".
                      Assert.Equal("0.0.10.in-addr.arpa", b.txtName.Text)
                      ' The second update choice is what the properties dialog later shows as
                      ' "보안되지 않음 및 보안됨".
                      b.rdoUpdate2.Checked = True
                      b.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"0.0.10.in-addr.arpa|표준 주 영역|실행 중"}, Rows(vMain.lvLevel1))
            Assert.Equal("example.com", Folder(vMain, 0).Nodes(0).Text)

            vMain.tvLeft.SelectedNode = Folder(vMain, 1).Nodes(0)
            Modal(Sub() vMain.fmenuProp.PerformClick(),
                  Sub(f)
                      Dim p = DirectCast(f, Dns.frmPropB)
                      ' The reverse zone's file name follows the same name & ".dns" rule.
                      Assert.Equal("0.0.10.in-addr.arpa.dns", p.txtP1FileName.Text)
                      Assert.Equal("보안되지 않음 및 보안됨", p.comP1Update.Text)
                      p.btnCancel.PerformClick()
                  End Sub)
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub DeletingAZoneAsksAndRemovesIt()
        Dim vMain = Start()
        Try
            NewZone(vMain, 0, "example.com")
            ' The second argument picks the message box answer. Answering No keeps the zone, as
            ' the count of 1 shows.
            Assert.Equal("서버에서 example.com 영역을 삭제하시겠습니까?", MsgAnswer(Sub() vMain.emenuDel.PerformClick(), DialogResult.No))
            Assert.Equal(1, Folder(vMain, 0).Nodes.Count)
            MsgAnswer(Sub() vMain.emenuDel.PerformClick(), DialogResult.Yes)
            Assert.Equal(0, Folder(vMain, 0).Nodes.Count)
            ' With the last zone gone, the folder shows the etc panel again.
            Assert.Equal("새 영역 추가", vMain.lblEtcTitle.Text)

            NewZone(vMain, 1, "10.0.0")
            MsgAnswer(Sub() vMain.fmenuDel.PerformClick(), DialogResult.Yes)
            Assert.Equal(0, Folder(vMain, 1).Nodes.Count)
            ' After a reverse zone is deleted, the selection moves to its folder.
            Assert.Same(Folder(vMain, 1), vMain.tvLeft.SelectedNode)
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub ForwardZonePropertiesPauseSoaAndNameServersAreSavedOnOk()
        Dim vMain = Start()
        Try
            Dim vZone = NewZone(vMain, 0, "example.com")
            Modal(Sub() vMain.emenuProp.PerformClick(),
                  Sub(f)
                      Dim p = DirectCast(f, Dns.frmPropA)
                      ' btnP1Stop toggles the zone's state. Pressing it once pauses the zone (the
                      ' second dialog shows 일시 중지됨), and pressing it again there makes the list
                      ' show 실행 중.
                      p.btnP1Stop.PerformClick()
                      ' The value typed here is checked in the second dialog, showing it is kept
                      ' once 확인 is pressed.
                      p.txtP21.Text = "30"
                      p.tabMain.SelectedTab = p.tabP3
                      AddNameServer(p.btnP3Add, "ns1.example.com", "10.0.0.1")
                      AddNameServer(p.btnP3Add, "ns2.example.com", "10.0.0.2")
                      ' Both a server name and an address are needed, in either order.
                      Modal(Sub() p.btnP3Add.PerformClick(),
                            Sub(g)
                                Dim n = DirectCast(g, Dns.frmPropNSEdit)
                                ' An address is entered and added but the name is still empty, so
                                ' 확인 must stay off.
                                n.txtIP.Text = "10.0.0.3" : n.btnAdd.PerformClick()
                                Assert.False(n.btnOk.Enabled)
                                n.txtHname.Text = "ns3.example.com"
                                Assert.True(n.btnOk.Enabled)
                                n.btnCancel.PerformClick()
                            End Sub)
                      ' Nothing typed in the dialog reaches the zone until 확인. Records is read
                      ' only after it closes.
                      p.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"ns1.example.com|NS(이름 서버)|10.0.0.1", "ns2.example.com|NS(이름 서버)|10.0.0.2"}, Records(vMain))
            ' The SOA data starts with the tree node's Name in brackets, then the server, then a
            ' hostmaster prefix. Only that start is checked.
            Assert.StartsWith("[" & vZone.Name & "], VALRIFENServer, hostmaster.", vMain.lvlevel2.Items(0).SubItems(2).Text)

            ' Removing one of two name servers is saved too.
            Modal(Sub() vMain.emenuProp.PerformClick(),
                  Sub(f)
                      Dim p = DirectCast(f, Dns.frmPropA)
                      Assert.Equal("일시 중지됨", p.lblState.Text)
                      Assert.Equal("30", p.txtP21.Text)
                      p.btnP1Stop.PerformClick()
                      p.tabMain.SelectedTab = p.tabP3
                      ' The name server list keeps the order servers were added, so item 0 is ns1.
                      p.lvP3List.Items(0).Selected = True
                      p.btnP3Del.PerformClick()
                      p.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"ns2.example.com|NS(이름 서버)|10.0.0.2"}, Records(vMain))
            vMain.tvLeft.SelectedNode = Folder(vMain, 0)
            Assert.Equal({"example.com|표준 주 영역|실행 중"}, Rows(vMain.lvLevel1))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub ReverseZonePropertiesAddEditAndRemoveNameServers()
        Dim vMain = Start()
        Try
            NewZone(vMain, 1, "10.0.0")
            NewPTR(vMain, "5", "pc5.example.com")
            Modal(Sub() vMain.fmenuProp.PerformClick(),
                  Sub(f)
                      Dim p = DirectCast(f, Dns.frmPropB)
                      ' The zone is paused and not resumed later, so the reverse folder lists it
                      ' as 일시 중지됨 at the end.
                      p.btnP1Stop.PerformClick()
                      p.tabMain.SelectedTab = p.tabP3
                      AddNameServer(p.btnP3Add, "ns1.example.com", "10.0.0.1")
                      AddNameServer(p.btnP3Add, "ns2.example.com", "10.0.0.2")
                      Assert.Equal(2, p.lvP3List.Items.Count)
                      p.btnOk.PerformClick()
                  End Sub)
            Modal(Sub() vMain.fmenuProp.PerformClick(),
                  Sub(f)
                      Dim p = DirectCast(f, Dns.frmPropB)
                      p.tabMain.SelectedTab = p.tabP3
                      p.lvP3List.Items(0).Selected = True
                      Modal(Sub() p.btnP3Edit.PerformClick(),
                            Sub(g)
                                Dim n = DirectCast(g, Dns.frmPropNSEdit)
                                Assert.Equal("ns1.example.com", n.txtHname.Text)
                                ' ns1's only address is removed and a new one added, so ns1 ends
                                ' with just 10.0.0.11.
                                n.lstIP.SelectedIndex = 0 : n.btnDel.PerformClick()
                                n.txtIP.Text = "10.0.0.11" : n.btnAdd.PerformClick() : n.btnOk.PerformClick()
                            End Sub)
                      ' Item 0 is deselected first so that only ns2 is selected when 삭제 is
                      ' pressed.
                      p.lvP3List.Items(0).Selected = False
                      p.lvP3List.Items(1).Selected = True
                      p.btnP3Del.PerformClick()
                      p.btnOk.PerformClick()
                  End Sub)
            ' The PTR row comes before the NS row because it was created first.
            Assert.Equal({"5|PTR(포인터)|pc5.example.com", "ns1.example.com|NS(이름 서버)|10.0.0.11"}, Records(vMain))
            vMain.tvLeft.SelectedNode = Folder(vMain, 1)
            Assert.Equal({"0.0.10.in-addr.arpa|표준 주 영역|일시 중지됨"}, Rows(vMain.lvLevel1))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub NewHostAliasMxAndPtrAreListed()
        Dim vMain = Start()
        Try
            ForwardZoneWithRecords(vMain)
            ' The MX row shows its rank in brackets before the server, here the default of 10.
            Assert.Equal({"www|호스트(A)|10.0.0.2", "web|별칭(CNAME)|www.example.com",
                          Parent & "|MX(메일 교환기)|[10] mail.example.com"}, Records(vMain))

            NewZone(vMain, 1, "10.0.0")
            Modal(Sub() vMain.fmenuNewPTR.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Dns.frmNewPTR)
                      ' lblHost shows the network with a trailing dot as the fixed prefix of the
                      ' host part. txtName starts as the zone's reverse name.
                      Assert.Equal("10.0.0.", d.lblHost.Text)
                      Assert.Equal("0.0.10.in-addr.arpa", d.txtName.Text)
                      d.txtHost.Text = "5"
                      ' Typing the host puts it in front of the reverse name: "5" + "." +
                      ' "0.0.10.in-addr.arpa".
                      Assert.Equal("5.0.0.10.in-addr.arpa", d.txtName.Text)
                      d.txtDName.Text = "pc5.example.com" : d.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"5|PTR(포인터)|pc5.example.com"}, Records(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub OtherNewRecordMakesHostAliasHinfoAndMx()
        Dim vMain = Start()
        Try
            NewZone(vMain, 0, "example.com")
            ' The kind must match the list item text exactly. The HINFO item has no space
            ' ("호스트정보") while the row's kind column shows "호스트 정보".
            OtherRecord(vMain, "호스트(A 또는 AAAA)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewHost2)
                            d.txtHost.Text = "ftp" : d.txtIP.Text = "10.0.0.9" : d.btnOk.PerformClick()
                        End Sub)
            OtherRecord(vMain, "별칭(CNAME)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewCname)
                            d.txtHost.Text = "files" : d.txtDName.Text = "ftp.example.com" : d.btnOk.PerformClick()
                        End Sub)
            OtherRecord(vMain, "HINFO(호스트정보)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewHinfo)
                            d.txtHost.Text = "srv" : d.txtCPU.Text = "x86" : d.txtOS.Text = "Linux" : d.btnOk.PerformClick()
                        End Sub)
            ' An empty host gives the record to the parent domain, as the label says.
            OtherRecord(vMain, "HINFO(호스트정보)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewHinfo)
                            d.txtCPU.Text = "arm" : d.txtOS.Text = "BSD" : d.btnOk.PerformClick()
                        End Sub)
            OtherRecord(vMain, "MX(메일 교환기)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewMX)
                            d.txtHost.Text = "lists" : d.txtRank.Text = "20"
                            ' txtName is built from the host and the zone: "lists" + "." +
                            ' "example.com".
                            Assert.Equal("lists.example.com", d.txtName.Text)
                            d.txtDName.Text = "mail.example.com" : d.btnOk.PerformClick()
                        End Sub)
            ' Rows appear in creation order. The HINFO data joins CPU and OS with ", ", and the MX
            ' shows the typed rank 20.
            Assert.Equal({"ftp|호스트(A)|10.0.0.9", "files|별칭(CNAME)|ftp.example.com", "srv|HINFO(호스트 정보)|x86, Linux",
                          Parent & "|HINFO(호스트 정보)|arm, BSD", "lists|MX(메일 교환기)|[20] mail.example.com"}, Records(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub NewRecordsRefuseDuplicatesAndEmptyNames()
        Dim vMain = Start()
        Try
            NewZone(vMain, 0, "example.com")
            AddHost(vMain, "www", "10.0.0.2", "www 호스트 레코드를 올바르게 만들었습니다.")
            AddHost(vMain, "www", "10.0.0.3", "www.example.com 호스트 레코드를 만들수 없습니다." & vbNewLine & "레코드가 이미 존재합니다.")
            ' A cleared address, or one whose parts are not numbers, leaves 확인 off.
            Modal(Sub() vMain.emenuNewHost.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Dns.frmNewHost)
                      d.txtHost.Text = "ftp" : d.txtIP.Text = "10.0.0.4" : d.txtIP.Text = ""
                      Assert.False(d.btnOk.Enabled)
                      d.txtIP.Text = "a.b.c.d"
                      Assert.False(d.btnOk.Enabled)
                      d.btnCancel.PerformClick()
                  End Sub)
            Modal(Sub() vMain.emenuNewMX.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Dns.frmNewMX)
                      ' Pressing 확인 with no server typed gives the invalid-name message and leaves
                      ' the dialog open, so it is cancelled.
                      Assert.Equal("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgAnswer(Sub() d.btnOk.PerformClick()))
                      d.btnCancel.PerformClick()
                  End Sub)
            ' 다른 새 레코드: 호스트 refuses a used address, 취소 closes it; an unsupported kind is refused.
            OtherRecord(vMain, "호스트(A 또는 AAAA)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewHost2)
                            d.txtHost.Text = "ftp" : d.txtIP.Text = "10.0.0.2"
                            ' frmNewHost2 refuses an address already in use even under a new name;
                            ' frmNewHost above refused a repeated name.
                            Assert.Contains("레코드가 이미 존재합니다.", MsgAnswer(Sub() d.btnOk.PerformClick()))
                            d.btnCancel.PerformClick()
                        End Sub)
            Modal(Sub() vMain.emenuNewRecord.PerformClick(),
                  Sub(f)
                      Dim r = DirectCast(f, Dns.frmNewRecord)
                      ' ISDN is offered in the list, but 확인 answers with a message asking for
                      ' another kind.
                      r.lstRecord.SelectedItem = "ISDN"
                      Assert.Equal("다른 레코드를 선택하세요.", MsgAnswer(Sub() r.btnOk.PerformClick()))
                      r.btnCancel.PerformClick()
                  End Sub)
            ' None of the refused or cancelled attempts left a record behind.
            Assert.Equal({"www|호스트(A)|10.0.0.2"}, Records(vMain))

            NewZone(vMain, 1, "10.0.0")
            Modal(Sub() vMain.fmenuNewPTR.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Dns.frmNewPTR)
                      ' A PTR with nothing typed is refused with the same invalid-name message as
                      ' the MX.
                      Assert.Equal("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgAnswer(Sub() d.btnOk.PerformClick()))
                      d.btnCancel.PerformClick()
                  End Sub)
            Assert.Empty(Records(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickEditsEachKindAndDeleteRemovesARecord()
        Dim vMain = Start()
        Try
            ForwardZoneWithRecords(vMain)
            OtherRecord(vMain, "HINFO(호스트정보)",
                        Sub(f)
                            Dim d = DirectCast(f, Dns.frmNewHinfo)
                            d.txtHost.Text = "srv" : d.txtCPU.Text = "x86" : d.txtOS.Text = "Linux" : d.btnOk.PerformClick()
                        End Sub)
            ' Rows here are 0 SOA, 1 NS, 2 www, 3 web, 4 MX, 5 srv HINFO. Each kind opens its own
            ' editor type.
            DoubleClick(vMain, 2, Sub(f)
                                      Dim d = DirectCast(f, Dns.frmEditHost)
                                      d.txtIP.Text = "10.0.0.20" : d.btnOk.PerformClick()
                                  End Sub)
            DoubleClick(vMain, 3, Sub(f)
                                      Dim d = DirectCast(f, Dns.frmEditCname)
                                      ' web's target is changed before the row is deleted below,
                                      ' so only the dialog handling is checked here.
                                      d.txtDName.Text = "ftp.example.com" : d.btnOk.PerformClick()
                                  End Sub)
            DoubleClick(vMain, 4, Sub(f)
                                      Dim d = DirectCast(f, Dns.frmEditMX)
                                      Assert.Equal("mail.example.com", d.txtDName.Text)
                                      d.txtRank.Text = "20" : d.btnOk.PerformClick()
                                  End Sub)
            DoubleClick(vMain, 5, Sub(f)
                                      Dim d = DirectCast(f, Dns.frmEditHinfo)
                                      Assert.Equal("x86", d.txtCPU.Text)
                                      d.txtOS.Text = "Windows" : d.btnOk.PerformClick()
                                  End Sub)
            SelectRow(vMain.lvlevel2, 3)
            Assert.Equal("서버에서 web 레코드를 삭제하시겠습니까?", MsgAnswer(Sub() vMain.gmenuDel.PerformClick(), DialogResult.Yes))
            Assert.Equal({"www|호스트(A)|10.0.0.20", Parent & "|MX(메일 교환기)|[20] mail.example.com",
                          "srv|HINFO(호스트 정보)|x86, Windows"}, Records(vMain))

            NewZone(vMain, 1, "10.0.0")
            NewPTR(vMain, "5", "pc5.example.com")
            ' In the reverse zone, row 2 is the first record after SOA and NS, the PTR just made.
            DoubleClick(vMain, 2, Sub(f)
                                      Dim d = DirectCast(f, Dns.frmEditPTR)
                                      Assert.Equal("10.0.0.", d.lblHost.Text)
                                      ' Only the target is edited, and the host part "5" stays as
                                      ' it was.
                                      d.txtDName.Text = "pc6.example.com" : d.btnOk.PerformClick()
                                  End Sub)
            Assert.Equal({"5|PTR(포인터)|pc6.example.com"}, Records(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim vMain = Start()
        Dim vMdi = Dns.My.MyProject.Forms.mdiMain
        ' Closing from the child's File menu disposes the MDI parent too. Pump(1500) gives that
        ' time to happen, and there is no Quit because the program ends itself.
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
