Imports Dhcp = tortaTo

Public Class TortaToTests

    Private Function Start() As Dhcp.frmMain
        Dhcp.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Dhcp.My.MyProject.Forms.frmMain
    End Function

    Private Sub Finish()
        Dhcp.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' The node under the server along the path; a scope is named by the start of its text.
    Private Function Node(ByVal vMain As Dhcp.frmMain, ByVal ParamArray vPath() As String) As TreeNode
        Dim vNode As TreeNode = vMain.tvLeft.Nodes(0).Nodes(0)
        For Each vText As String In vPath
            vNode = vNode.Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = vText OrElse n.Text.StartsWith(vText & " "))
        Next
        Return vNode
    End Function

    Private Function Select_(ByVal vMain As Dhcp.frmMain, ByVal ParamArray vPath() As String) As TreeNode
        ' Setting SelectedNode is what makes the main form switch its right-hand list. The node
        ' returned is the one the tree holds after the assignment.
        vMain.tvLeft.SelectedNode = Node(vMain, vPath)
        Return vMain.tvLeft.SelectedNode
    End Function

    Private Function Texts(ByVal vList As ListView, Optional ByVal vColumn As Integer = 0) As String()
        ' Column 0 is the item's own text and column n is subitem n. A column an item lacks
        ' throws.
        Return vList.Items.Cast(Of ListViewItem)().Select(Function(i) i.SubItems(vColumn).Text).ToArray()
    End Function

    Private Sub RightClickNode(ByVal vMain As Dhcp.frmMain, ByVal vNode As TreeNode)
        ' Raises NodeMouseClick with the right button so the node's context menu opens. The
        ' callers check that the menu is Visible, close it, and only then PerformClick one of its
        ' items.
        Raise(vMain.tvLeft, "NodeMouseClick", New TreeNodeMouseClickEventArgs(vNode, MouseButtons.Right, 1, 5, 5))
    End Sub

    Private Sub RightClickItem(ByVal vList As ListView, ByVal vIndex As Integer)
        vList.Items(vIndex).Selected = True
        ' The item is selected before MouseUp because the menu shown depends on the selected item.
        ' In ExclusionRangeIsAddedAndDeleted, item 0 (the scope range) gives emenu and item 1 (an
        ' exclusion) gives gmenu.
        Raise(vList, "MouseUp", New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0))
    End Sub

    ' 새 범위 마법사 (IPv4) from IPv4's 동작 menu, through every page with routers only.
    Private Sub NewScopeV4(ByVal vMain As Dhcp.frmMain, ByVal vName As String, ByVal vStart As String, ByVal vEnd As String)
        ' IPv4 must be selected for mnuActionNew to open frmAreaNewV4.
        Select_(vMain, "IPv4")
        Modal(Sub() vMain.mnuActionNew.PerformClick(),
              Sub(f)
                  Dim w = CType(f, Dhcp.frmAreaNewV4)
                  w.btnNext.PerformClick()
                  w.txtStep2Name.Text = vName
                  w.btnNext.PerformClick()
                  w.ipStart.Text = vStart : w.ipEnd.Text = vEnd : w.ipSubNet.Text = "255.255.255.0"
                  ' After the range page, nine Next clicks pass every remaining page with no
                  ' exclusion or router added and press 마침 at the end. This matches the
                  ' page-by-page walk in NewIPv4ScopeWizardAddsTheScopeWithItsNodes: 1 + 3 + 4
                  ' clicks, then the finish.
                  For i As Integer = 1 To 9
                      w.btnNext.PerformClick()
                  Next
              End Sub)
    End Sub

    ''' <summary>
    ''' The page order is intro, name, prefix, exclusion, lease, summary, finish. vAtLease runs
    ''' while the lease page is shown and must leave the wizard on that page, because the two Next
    ''' clicks after it expect to reach the summary and then finish.
    ''' </summary>
    Private Sub NewScopeV6(ByVal vMain As Dhcp.frmMain, ByVal vName As String, ByVal vPrefix As String, Optional ByVal vAtLease As Action(Of Dhcp.frmAreaNewV6) = Nothing)
        Select_(vMain, "IPv6")
        Modal(Sub() vMain.lmenuNew.PerformClick(),
              Sub(f)
                  Dim w = CType(f, Dhcp.frmAreaNewV6)
                  w.btnNext.PerformClick()
                  w.txtStep2Name.Text = vName
                  w.btnNext.PerformClick()
                  w.txtStep3IP.Text = vPrefix
                  w.btnNext.PerformClick()
                  ' Adds one exclusion from 1 to 9 under the prefix. The scope's 제외 list later
                  ' shows its start as 2001:db8:1:2:1.
                  w.txtStep4IP1.Text = "1" : w.txtStep4IP2.Text = "9" : w.btnStep4Add.PerformClick()
                  w.btnNext.PerformClick()
                  If vAtLease IsNot Nothing Then vAtLease(w)
                  w.btnNext.PerformClick()
                  w.btnNext.PerformClick()
              End Sub)
    End Sub

    ' The message a click answers with, or Nothing when it shows none.
    Private Function Refusal(ByVal action As Action) As String
        ' MsgAnswer throws an exception with the message "no dialog opened" when the action shows
        ' no message box. Only that case becomes Nothing, so any other failure still fails the
        ' test.
        Try
            Return MsgAnswer(action)
        Catch ex As Exception When ex.Message = "no dialog opened"
            Return Nothing
        End Try
    End Function

    Private Sub Reserve(ByVal vMain As Dhcp.frmMain, ByVal vScope As String, ByVal vName As String, ByVal vIP As String)
        ' The reservation node is found under the scope named by its start address. jmenuProm
        ' opens frmReserve for the selected 예약 node.
        Select_(vMain, "IPv4", "범위 [" & vScope & "]", "예약")
        Modal(Sub() vMain.jmenuProm.PerformClick(),
              Sub(f)
                  Dim r = CType(f, Dhcp.frmReserve)
                  ' Every reservation gets this same MAC. ReservationIsAddedEditedAndDeleted later
                  ' reads it back from the properties form.
                  r.txtName.Text = vName : r.txtIP.Text = vIP : r.txtMac.Text = "00-11-22-33-44-55"
                  r.btnOk.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub BrowsingShowsEachNodesList()
        Dim vMain = Start()
        Try
            ' Start leaves IPv4 already selected, which is why the wizard test can use lmenuNew
            ' without selecting a node first.
            Assert.Same(Node(vMain, "IPv4"), vMain.tvLeft.SelectedNode)
            Assert.True(vMain.lvLevel2.Visible)
            ' With no scopes, IPv4 lists only its fixed children. A new scope is listed ahead of
            ' them, as NewIPv4ScopeWizard... shows.
            Assert.Equal({"서버 옵션", "필터"}, Texts(vMain.lvLevel2))
            Select_(vMain, "IPv4", "서버 옵션")
            Assert.True(vMain.lvLevel3B.Visible)
            Assert.False(vMain.lvLevel2.Visible)
            Select_(vMain, "IPv4", "필터")
            Assert.Equal({"허용", "거부"}, Texts(vMain.lvLevel3C))
            Select_(vMain, "IPv4", "필터", "거부")
            Assert.True(vMain.lvLevel4E.Visible)
            Select_(vMain, "IPv6")
            ' IPv6 has no 필터 node, so its list holds only 서버 옵션.
            Assert.Equal({"서버 옵션"}, Texts(vMain.lvLevel2))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub NewIPv4ScopeWizardAddsTheScopeWithItsNodes()
        Dim vMain = Start()
        Try
            Dim vWizard As Dhcp.frmAreaNewV4 = Nothing
            Modal(Sub() vMain.lmenuNew.PerformClick(),
                  Sub(f)
                      Dim w = CType(f, Dhcp.frmAreaNewV4)
                      vWizard = w
                      Assert.False(w.panStep11.Visible)
                      w.btnNext.PerformClick()
                      Assert.Equal(New Size(597, 320), w.panStep2.Size)
                      w.txtStep2Name.Text = "Office" : w.txtStep2Help.Text = "1st floor"
                      w.btnNext.PerformClick()
                      w.ipStart.Text = "192.168.0.10" : w.ipEnd.Text = "192.168.0.200"
                      ' nupdownStep3 is a prefix length that fills in the mask. For 16, the first
                      ' 16 bits are ones, so the mask is 255.255.0.0.
                      w.nupdownStep3.Value = 16
                      Assert.Equal("255.255.0.0", w.ipSubNet.Text)
                      w.btnNext.PerformClick()
                      w.ipStep4Start.Text = "192.168.0.20" : w.ipStep4End.Text = "192.168.0.30" : w.btnStep4Add.PerformClick()
                      ' These three clicks move from the exclusion page to the router page (step
                      ' 7), where a router is added. Four more clicks then reach the last page.
                      w.btnNext.PerformClick() : w.btnNext.PerformClick() : w.btnNext.PerformClick()
                      w.ipStep7.Text = "192.168.0.1" : w.btnStep7Add.PerformClick()
                      w.btnNext.PerformClick() : w.btnNext.PerformClick() : w.btnNext.PerformClick() : w.btnNext.PerformClick()
                      Assert.Equal("마침", w.btnNext.Text)
                      w.btnNext.PerformClick()
                  End Sub)
            ' Finishing disposes the wizard instead of hiding it.
            Assert.True(vWizard.IsDisposed)

            Assert.Equal({"범위 [192.168.0.10] Office", "서버 옵션", "필터"}, Texts(vMain.lvLevel2))
            ' Column 1 of the IPv4 list is the scope's state, and a new scope starts 활성.
            Assert.Equal("활성", Texts(vMain.lvLevel2, 1)(0))
            Select_(vMain, "IPv4", "범위 [192.168.0.10]")
            Assert.Equal({"주소 풀", "주소 임대", "예약", "범위 옵션"}, Texts(vMain.lvlevel3A))
            Select_(vMain, "IPv4", "범위 [192.168.0.10]", "주소 풀")
            Assert.Equal({"192.168.0.10", "192.168.0.20"}, Texts(vMain.lvLevel4A))
            Assert.Equal({"192.168.0.200", "192.168.0.30"}, Texts(vMain.lvLevel4A, 1))
            Select_(vMain, "IPv4", "범위 [192.168.0.10]", "주소 임대")
            Assert.True(vMain.lvLevel4B.Visible)
            Select_(vMain, "IPv4", "범위 [192.168.0.10]", "예약")
            Assert.True(vMain.panSubEtc.Visible)
            Select_(vMain, "IPv4", "범위 [192.168.0.10]", "범위 옵션")
            ' The router entered on page 7 becomes option 003, and its address is in column 2.
            Assert.Equal({"003 라우터"}, Texts(vMain.lvLevel4D))
            Assert.Equal("192.168.0.1", Texts(vMain.lvLevel4D, 2)(0))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub NewIPv4ScopeWizardRefusesABlankInvertedOrTakenRangeButTakesOneAcrossSubnets()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "First", "10.0.0.1", "10.0.0.50")
            Dim vSaid As New List(Of String)
            Modal(Sub() vMain.mnuActionNew.PerformClick(),
                  Sub(f)
                      Dim w = CType(f, Dhcp.frmAreaNewV4)
                      w.btnNext.PerformClick()
                      ' An empty name is refused on the name page, and the wizard stays on that
                      ' page until a name is typed.
                      vSaid.Add(MsgAnswer(Sub() w.btnNext.PerformClick()))
                      w.txtStep2Name.Text = "Second"
                      w.btnNext.PerformClick()
                      vSaid.Add(MsgAnswer(Sub() w.btnNext.PerformClick()))
                      w.ipStart.Text = "10.0.1.200" : w.ipEnd.Text = "10.0.1.10" : w.ipSubNet.Text = "255.255.255.0"
                      ' A start after its end (200 before 10 in 10.0.1.x) is refused as an invalid
                      ' range.
                      vSaid.Add(MsgAnswer(Sub() w.btnNext.PerformClick()))
                      w.ipStart.Text = "10.0.0.1" : w.ipEnd.Text = "10.0.0.90"
                      vSaid.Add(MsgAnswer(Sub() w.btnNext.PerformClick()))
                      Assert.True(w.panStep3.Visible)
                      ' Addresses are compared whole: a range and an exclusion may cross a third octet.
                      w.ipStart.Text = "10.0.1.200" : w.ipEnd.Text = "10.0.2.10"
                      Assert.Null(Refusal(Sub() w.btnNext.PerformClick()))
                      w.ipStep4Start.Text = "10.0.1.250" : w.ipStep4End.Text = "10.0.2.5"
                      Assert.Null(Refusal(Sub() w.btnStep4Add.PerformClick()))
                      Assert.Equal(1, w.lstStep4IP.Items.Count)
                      ' Cancelling adds nothing, so IPv4 still holds one scope next to its two
                      ' fixed children.
                      w.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal({"범위 이름을 입력하세요.", "주소 범위와 마스크를 입력하십시오.",
                          "올바른 주소 범위와 마스크를 입력하십시오.", "주소 범위와 마스크가 기존 범위와 충돌합니다."}, vSaid.ToArray())
            Assert.Equal(1, Node(vMain, "IPv4").Nodes.Count - 2)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub NewIPv6ScopeWizardAddsTheScopeAndSumsUpTheLeaseAsEdited()
        Dim vMain = Start()
        Try
            Dim vSummary As String = ""
            NewScopeV6(vMain, "Lab", "2001:db8:1:2::",
                       Sub(w)
                           ' nupdownStep5A is the lease length in days. The summary page then ends
                           ' with 3 days, 0 hours, 0 minutes.
                           w.nupdownStep5A.Value = 3
                           w.btnNext.PerformClick()
                           vSummary = w.lblStep6Limit.Text
                           ' Back returns to the lease page, which is where NewScopeV6 expects the
                           ' wizard to be when vAtLease returns.
                           w.btnBack.PerformClick()
                       End Sub)
            Assert.EndsWith("3일 0시간 0분", vSummary)
            Assert.Equal({"범위 [2001:db8:1:2::] Lab", "서버 옵션"}, Texts(vMain.lvLevel2))
            Select_(vMain, "IPv6", "범위 [2001:db8:1:2::]")
            ' An IPv6 scope has 제외 in place of IPv4's 주소 풀.
            Assert.Equal({"주소 임대", "제외", "예약", "범위 옵션"}, Texts(vMain.lvlevel3A))
            Select_(vMain, "IPv6", "범위 [2001:db8:1:2::]", "제외")
            Assert.Equal({"2001:db8:1:2:1"}, Texts(vMain.lvLevel4A))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ScopePropertiesAreSavedOnOk()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "Old", "192.168.5.1", "192.168.5.99")
            NewScopeV6(vMain, "Six", "2001:db8:9:9::")
            Select_(vMain, "IPv4", "범위 [192.168.5.1]")
            ' dmenuProp opens frmAreaPropV4 or frmAreaPropV6 depending on the family of the
            ' selected scope, prefilled with its stored name.
            Modal(Sub() vMain.dmenuProp.PerformClick(),
                  Sub(f)
                      Dim p = CType(f, Dhcp.frmAreaPropV4)
                      Assert.Equal("Old", p.txtName.Text)
                      p.txtName.Text = "New" : p.txtHelp.Text = "renamed"
                      p.btnOk.PerformClick()
                  End Sub)
            Select_(vMain, "IPv6", "범위 [2001:db8:9:9::]")
            Modal(Sub() vMain.dmenuProp.PerformClick(),
                  Sub(f)
                      Dim p = CType(f, Dhcp.frmAreaPropV6)
                      p.txtHelp.Text = "six help"
                      p.btnOk.PerformClick()
                  End Sub)
            Select_(vMain, "IPv4")
            ' The list entry is the bracketed start address followed by the name, and column 2
            ' holds the description.
            Assert.Equal("범위 [192.168.5.1] New", Texts(vMain.lvLevel2)(0))
            Assert.Equal("renamed", Texts(vMain.lvLevel2, 2)(0))
            Select_(vMain, "IPv6")
            Assert.Equal("six help", Texts(vMain.lvLevel2, 2)(0))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ScopeIsDeactivatedActivatedAndDeleted()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "Toggle", "172.16.0.1", "172.16.0.9")
            Dim vScope = Node(vMain, "IPv4", "범위 [172.16.0.1]")
            RightClickNode(vMain, vScope)
            Assert.True(vMain.dmenu.Visible)
            ' The menu item's text shows the opposite of the scope's state, so an active scope
            ' offers 비활성화.
            Assert.Equal("비활성화(&E)", vMain.dmenuActive.Text)
            vMain.dmenu.Close()
            ' The item is clicked after the menu closes. PerformClick still runs its handler and
            ' turns the scope off.
            vMain.dmenuActive.PerformClick()
            RightClickNode(vMain, vScope)
            Assert.Equal("활성화(&A)", vMain.dmenuActive.Text)
            vMain.dmenu.Close()
            Select_(vMain, "IPv4")
            Assert.Equal("비활성", Texts(vMain.lvLevel2, 1)(0))

            vMain.tvLeft.SelectedNode = vScope
            ' Answering No keeps the scope in the tree. Answering Yes removes it, and the
            ' confirmation text names the scope's full label.
            MsgAnswer(Sub() vMain.dmenuDel.PerformClick(), DialogResult.No)
            Assert.NotNull(vScope.Parent)
            Dim vText = MsgAnswer(Sub() vMain.dmenuDel.PerformClick(), DialogResult.Yes)
            Assert.Contains("범위 [172.16.0.1] Toggle", vText)
            Assert.Equal({"서버 옵션", "필터"}, Texts(vMain.lvLevel2))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ExclusionRangeIsAddedAndDeleted()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "Pool", "192.168.7.1", "192.168.7.100")
            Dim vPool = Select_(vMain, "IPv4", "범위 [192.168.7.1]", "주소 풀")
            ' emenuRang opens the exclusion dialog for the selected pool. Each Add stores one
            ' exclusion, and Close ends the dialog.
            Modal(Sub() vMain.emenuRang.PerformClick(),
                  Sub(f)
                      Dim x = CType(f, Dhcp.frmAreaExtraV4)
                      x.ip1.Text = "192.168.7.50" : x.ip2.Text = "192.168.7.60"
                      x.btnAdd.PerformClick()
                      x.btnClose.PerformClick()
                  End Sub)
            Assert.Equal({"192.168.7.1", "192.168.7.50"}, Texts(vMain.lvLevel4A))

            RightClickItem(vMain.lvLevel4A, 0)
            Assert.True(vMain.emenu.Visible)
            vMain.emenu.Close()
            RightClickItem(vMain.lvLevel4A, 1)
            Assert.True(vMain.gmenu.Visible)
            vMain.gmenu.Close()
            ' Item 1 is still selected from the right-click, so gmenuDel removes that exclusion
            ' and leaves the range row.
            MsgAnswer(Sub() vMain.gmenuDel.PerformClick(), DialogResult.Yes)
            Assert.Equal({"192.168.7.1"}, Texts(vMain.lvLevel4A))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub MacFilterIsAdded()
        Dim vMain = Start()
        Try
            Dim vDeny = Select_(vMain, "IPv4", "필터", "거부")
            RightClickNode(vMain, vDeny)
            Assert.True(vMain.fmenu.Visible)
            vMain.fmenu.Close()
            Modal(Sub() vMain.fmenuFilter.PerformClick(),
                  Sub(f)
                      Dim m = CType(f, Dhcp.frmFilterMac)
                      m.txtMac.Text = "AA-BB-CC-DD-EE-FF" : m.txtHelp.Text = "guest"
                      m.btnOk.PerformClick()
                  End Sub)
            ' Deny and allow share lvLevel4E. The list is filled from the selected node, so the
            ' MAC added under 거부 does not appear under 허용.
            Assert.Equal({"AA-BB-CC-DD-EE-FF"}, Texts(vMain.lvLevel4E))
            Assert.Equal({"guest"}, Texts(vMain.lvLevel4E, 1))
            Select_(vMain, "IPv4", "필터", "허용")
            Assert.Empty(Texts(vMain.lvLevel4E))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ScopeOptionsAreConfiguredChangedAndDeleted()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "Opt", "10.1.1.1", "10.1.1.9")
            Select_(vMain, "IPv4", "범위 [10.1.1.1]", "범위 옵션")
            Modal(Sub() vMain.imenuOption.PerformClick(),
                  Sub(f)
                      Dim o = CType(f, Dhcp.frmAreaOption)
                      ' A scope with no options opens the dialog blank. OK adds the DNS servers as
                      ' 006 and the domain as 015, keeping the text as typed.
                      Assert.Equal("", o.txtDNSIP.Text)
                      o.txtDNSIP.Text = "10.1.1.2, 10.1.1.3" : o.txtDomain.Text = "corp.test"
                      o.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"006 DNS 서버", "015 DNS 도메인 이름"}, Texts(vMain.lvLevel4D))
            Assert.Equal("10.1.1.2, 10.1.1.3", Texts(vMain.lvLevel4D, 2)(0))

            RightClickItem(vMain.lvLevel4D, 1)
            Assert.True(vMain.Mmenu.Visible)
            vMain.Mmenu.Close()
            ' MmenuProp opens the same option dialog prefilled from the selected entry. Changing
            ' the domain updates row 1 in place.
            Modal(Sub() vMain.MmenuProp.PerformClick(),
                  Sub(f)
                      Dim o = CType(f, Dhcp.frmAreaOption)
                      Assert.Equal("corp.test", o.txtDomain.Text)
                      o.txtDomain.Text = "corp.example"
                      o.btnOk.PerformClick()
                  End Sub)
            Assert.Equal("corp.example", Texts(vMain.lvLevel4D, 2)(1))
            vMain.lvLevel4D.Items(0).Selected = True
            ' Only the selected DNS entry is removed.
            MsgAnswer(Sub() vMain.MmenuDel.PerformClick(), DialogResult.Yes)
            Assert.Equal({"015 DNS 도메인 이름"}, Texts(vMain.lvLevel4D))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ReservationIsAddedEditedAndDeleted()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "Res", "10.2.2.1", "10.2.2.99")
            Dim vNode = Select_(vMain, "IPv4", "범위 [10.2.2.1]", "예약")
            RightClickNode(vMain, vNode)
            Assert.True(vMain.jmenu.Visible)
            vMain.jmenu.Close()
            Reserve(vMain, "10.2.2.1", "printer", "10.2.2.50")
            ' The 예약 node shows panSubEtc while it has no reservations and lvLevel5 once it has
            ' one. Deleting the last reservation brings the panel back.
            Assert.True(vMain.lvLevel5.Visible)
            Assert.Equal({"[10.2.2.50] printer"}, Texts(vMain.lvLevel5))

            RightClickItem(vMain.lvLevel5, 0)
            Assert.True(vMain.kmenu.Visible)
            vMain.kmenu.Close()
            ' kmenuProp opens frmReserve loaded with the reservation's stored data. The new name
            ' replaces the old one in the "[address] name" label.
            Modal(Sub() vMain.kmenuProp.PerformClick(),
                  Sub(f)
                      Dim r = CType(f, Dhcp.frmReserve)
                      Assert.Equal("00-11-22-33-44-55", r.txtMac.Text)
                      r.txtName.Text = "copier"
                      r.btnOk.PerformClick()
                  End Sub)
            Assert.Equal({"[10.2.2.50] copier"}, Texts(vMain.lvLevel5))
            vMain.lvLevel5.Items(0).Selected = True
            MsgAnswer(Sub() vMain.kmenuDel.PerformClick(), DialogResult.Yes)
            Assert.True(vMain.panSubEtc.Visible)
        Finally
            Finish()
        End Try
    End Sub

    ' Deleted rows stay counted, so each scope, reservation and filter added after deletes gets an
    ' idx of its own, and its 속성 opens its own data.
    <Fact>
    Public Sub RowsAddedAfterDeletesKeepTheirOwnData()
        Dim vMain = Start()
        Try
            NewScopeV4(vMain, "A", "10.3.0.1", "10.3.0.9")
            NewScopeV4(vMain, "B", "10.4.0.1", "10.4.0.9")
            Reserve(vMain, "10.4.0.1", "P1", "10.4.0.5")
            Reserve(vMain, "10.4.0.1", "P2", "10.4.0.6")
            Select_(vMain, "IPv4", "범위 [10.3.0.1]")
            MsgAnswer(Sub() vMain.dmenuDel.PerformClick(), DialogResult.Yes)
            Select_(vMain, "IPv4", "범위 [10.4.0.1]", "예약")
            vMain.lvLevel5.Items(0).Selected = True
            MsgAnswer(Sub() vMain.kmenuDel.PerformClick(), DialogResult.Yes)

            NewScopeV4(vMain, "C", "10.5.0.1", "10.5.0.9")
            Reserve(vMain, "10.4.0.1", "P3", "10.4.0.7")
            Select_(vMain, "IPv4", "필터", "거부")
            Modal(Sub() vMain.fmenuFilter.PerformClick(),
                  Sub(f)
                      CType(f, Dhcp.frmFilterMac).txtMac.Text = "AA-BB-CC-DD-EE-FF"
                      CType(f, Dhcp.frmFilterMac).btnOk.PerformClick()
                  End Sub)
            ' Table.Select() with no filter returns every row. The test checks that no two rows in
            ' vdgView share an idx.
            Dim vIdx = Dhcp.modName.vdgView.Table.Select().Select(Function(r) r("idx").ToString).ToArray()
            Assert.Equal(vIdx.Length, vIdx.Distinct().Count)

            Select_(vMain, "IPv4", "범위 [10.5.0.1]")
            Modal(Sub() vMain.dmenuProp.PerformClick(),
                  Sub(f)
                      ' Scope C, added after A was deleted, opens its own name and not the name of
                      ' another row.
                      Assert.Equal("C", CType(f, Dhcp.frmAreaPropV4).txtName.Text)
                      CType(f, Dhcp.frmAreaPropV4).btnCancel.PerformClick()
                  End Sub)
            Select_(vMain, "IPv4", "범위 [10.4.0.1]", "예약")
            ' P1 was deleted, so P2 comes first. P3 is the newest reservation, and its properties
            ' must show P3.
            Assert.Equal({"[10.4.0.6] P2", "[10.4.0.7] P3"}, Texts(vMain.lvLevel5))
            vMain.lvLevel5.Items(1).Selected = True
            Modal(Sub() vMain.kmenuProp.PerformClick(),
                  Sub(f)
                      Assert.Equal("P3", CType(f, Dhcp.frmReserve).txtName.Text)
                      f.Close()
                  End Sub)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim vMain = Start()
        Dim vMdi = Dhcp.My.MyProject.Forms.mdiMain
        Try
            vMain.mnuFileClose.PerformClick()
            ' Exiting from frmMain is expected to dispose mdiMain. Pump is given 1500 before that
            ' is checked.
            Pump(1500)
            Assert.True(vMdi.IsDisposed)
        Finally
            Finish()
        End Try
    End Sub

End Class
