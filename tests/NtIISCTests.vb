Imports Iis = ntIISC

''' <summary>
''' Tests show mdiMain and walk frmMain's tree. Nodes(0) is the server; its Nodes(0) fills lvApp
''' with the pools and its Nodes(1) holds the sites. Dialog controls are reached directly or, in
''' Fill, by reflection, and EndAll in every Finally tears the program down for the next test.
''' </summary>
Public Class NtIISCTests

    ''' <summary>
    ''' Shows the MDI parent and pumps messages before returning the frmMain default instance.
    ''' </summary>
    Private Function Start() As Iis.frmMain
        Iis.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Iis.My.MyProject.Forms.frmMain
    End Function

    ' Disposes mdiMain; a save question or dialog left open meanwhile is answered No.
    Private Sub EndAll()
        ' The timer ticks every 100 ms on the UI thread while Dispose runs. Each tick sets
        ' DialogResult.No on every modal form, which closes it, so a save question raised during
        ' teardown cannot block.
        Dim vTimer As New Timer With {.Interval = 100}
        AddHandler vTimer.Tick, Sub()
                                    ' ToList copies the modal forms first, because closing one
                                    ' changes Application.OpenForms while it is being enumerated.
                                    For Each vForm In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                                        vForm.DialogResult = DialogResult.No
                                    Next
                                End Sub
        vTimer.Start()
        Iis.My.MyProject.Forms.mdiMain.Dispose()
        ' The timer is disposed only after mdiMain, so it keeps answering any question for the
        ' whole of the teardown.
        vTimer.Dispose()
    End Sub

    ' Raises a protected event (On<name>) the way a user action would.
    Private Sub Raise(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        Ui.Raise(c, name, e)
        ' The 50 ms pump lets a menu, page or dialog opened by the event appear before the next
        ' assertion runs.
        Pump(50)
    End Sub

    Private Sub RightClick(ByVal c As Control, ByVal p As Point)
        ' Only a right-button MouseUp is raised, at point p in the control's client coordinates.
        ' The tests rely on this alone to open the context menus.
        Raise(c, "MouseUp", New MouseEventArgs(MouseButtons.Right, 1, p.X, p.Y, 0))
    End Sub

    ' Types a new label into the tree's edit box and ends the edit, as Enter does.
    Private Sub Rename(ByVal f As Iis.frmMain, ByVal node As TreeNode, ByVal label As String)
        ' The new label is written into the first TextBox among the tree's child controls.
        ' EndEdit(False) then commits it rather than cancelling.
        f.tvLeft.Controls.OfType(Of TextBox)().First().Text = label
        node.EndEdit(False)
        Pump(50)
    End Sub

    Private Function Site(ByVal f As Iis.frmMain, ByVal name As String) As TreeNode
        ' Sites are the children of the server's second node. First throws if no site has the
        ' name.
        Return f.tvLeft.Nodes(0).Nodes(1).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = name)
    End Function

    ' Selects a site node and opens the feature at index i of lvWeb (or lvFTP) by double-click.
    Private Sub OpenFeature(ByVal f As Iis.frmMain, ByVal node As TreeNode, ByVal i As Integer)
        f.tvLeft.SelectedNode = node
        ' A node tagged "ftp" uses lvFTP and any other uses lvWeb. CStr of a missing Tag gives "",
        ' so an untagged node falls to lvWeb.
        Dim vList As ListView = If(CStr(node.Tag) = "ftp", f.lvFTP, f.lvWeb)
        vList.Items(i).Selected = True
        Raise(vList, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
    End Sub

    Private Function SiteRow(ByVal f As Iis.frmMain, ByVal name As String) As ListViewItem
        ' Selecting the sites folder moves the tree selection, so callers must reselect a site
        ' before using a site menu again. FirstOrDefault returns Nothing for an unknown name,
        ' which the rename and delete checks rely on.
        f.tvLeft.SelectedNode = f.tvLeft.Nodes(0).Nodes(1)
        Return f.lvSite.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = name)
    End Function

    ''' <summary>
    ''' This is the question shown when leaving a feature page whose values have changed.
    ''' </summary>
    Private Const Ask As String = "변경 내용이 손실됩니다. 변경 내용을 저장하시겠습니까?"

    Private Sub AddWeb(ByVal f As Iis.frmMain, ByVal name As String, Optional ByVal port As String = "80")
        ' The default port "80" is the one Default Web Site already binds, which marks the new
        ' site as conflicted. Tests that need a clean start pass "8080".
        Modal(Sub() f.cmnuSiteAdd.PerformClick(), Sub(d) Fill(d, "txtSite=" & name, "txtSiteDir=C:\" & name, "txtPort=" & port))
    End Sub

    Private Sub AddFTP(ByVal f As Iis.frmMain, ByVal name As String)
        ' "chkRead=" with an empty value checks the box. The new FTP site's first rule then reads
        ' "허용|모든 사용자||읽기".
        Modal(Sub() f.dmnuFTPAdd.PerformClick(), Sub(d) Fill(d, "txtSite=" & name, "txtSiteDir=C:\" & name, "comAllow=모든 사용자", "chkRead="))
    End Sub

    ' Leaves the open feature page (answering the save question with Yes) and opens it again.
    Private Sub LeaveAndReopen(ByVal f As Iis.frmMain, ByVal node As TreeNode, ByVal i As Integer)
        ' Selecting the server node leaves the page. MsgAnswer answers the question with Yes and
        ' returns its text, so the page's values are saved before it reopens.
        Assert.Equal(Ask, MsgAnswer(Sub() f.tvLeft.SelectedNode = f.tvLeft.Nodes(0), DialogResult.Yes))
        OpenFeature(f, node, i)
    End Sub

    ' Sets the dialog's controls by name (text; "name=" alone checks a check box or radio button) and clicks 확인.
    Private Sub Fill(ByVal d As Form, ByVal ParamArray fields() As String)
        For Each vField In fields
            ' Each entry splits at "=": "txtSiteDir=C:\x" gives "txtSiteDir" and "C:\x". Only the
            ' first two parts are used, and an entry without "=" has no second part to read.
            Dim vPair = vField.Split("="c)
            ' Designer controls declared Friend WithEvents are properties in VB, and they are
            ' non-public to reflection. That is why the lookup uses the Instance and NonPublic
            ' binding flags.
            Dim vCtl = CType(d.GetType().GetProperty(vPair(0), BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(d), Control)
            ' Only an empty value on a ButtonBase means "check it". Text boxes and combo boxes get
            ' the value as their Text, including an empty one.
            If TypeOf vCtl Is ButtonBase And vPair(1) = "" Then
                ' Checked is set through reflection because ButtonBase itself has no Checked.
                ' CheckBox and RadioButton each declare their own.
                vCtl.GetType().GetProperty("Checked").SetValue(vCtl, True)
            Else
                vCtl.Text = vPair(1)
            End If
        Next
        ' Every Fill ends with btnOk. A test that expects a refusal wraps Fill in MsgAnswer and
        ' then cancels the dialog itself.
        CType(d.GetType().GetProperty("btnOk", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(d), Button).PerformClick()
    End Sub

    ' Selects the node (when given) and answers the dialog its menu opens.
    Private Sub Dialog(ByVal node As TreeNode, ByVal menu As ToolStripItem, ByVal answer As Action(Of Form))
        ' Feature menus that act on the already open page pass Nothing and leave the tree
        ' selection as it is.
        If node IsNot Nothing Then node.TreeView.SelectedNode = node
        Modal(Sub() menu.PerformClick(), answer)
    End Sub

    Private Function Row(ByVal item As ListViewItem) As String
        ' All subitems are joined with "|", so an empty column shows as "||", as in "거부|bob||쓰기".
        Return String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(x) x.Text))
    End Function

    <Fact>
    Public Sub BrowsesTheServerPoolsSitesAndOpensAFeature()
        Dim f = Start()
        Try
            Assert.True(f.lvMain.Visible)
            f.tvLeft.SelectedNode = f.tvLeft.Nodes(0).Nodes(0)
            Assert.True(f.lvApp.Visible)
            Assert.Equal("DefaultAppPool", f.lvApp.Items(1).Text)
            Dim vRow = SiteRow(f, "Default Web Site")
            ' The stock site row reads ID "1", the started text and binding "* on :80 (http)".
            Assert.Equal({"1", "시작됨(http)", "* on :80 (http)"}, {vRow.SubItems(1).Text, vRow.SubItems(2).Text, vRow.SubItems(3).Text})

            ' List index 16 opens the page whose controls are numbered 17.
            OpenFeature(f, Site(f, "Default Web Site"), 16)
            Assert.True(f.tpanWeb17.Visible)
            Assert.Equal("X-Powered-By", f.lvWeb17.Items(0).Text)

            ' 열기 from the list's context menu
            f.tvLeft.SelectedNode = f.tvLeft.Nodes(0)
            ' Leaving for the server node and coming back reloads the site's feature list, which
            ' has 32 entries.
            f.tvLeft.SelectedNode = Site(f, "Default Web Site")
            Assert.Equal(32, f.lvWeb.Items.Count)
            f.lvWeb.Items(23).Selected = True
            ' With an item selected, the right-click shows mnuweb2 and its Open item. The menu is
            ' closed by hand afterwards so that it does not stay open into later steps.
            RightClick(f.lvWeb, New Point(5, 5))
            Assert.True(f.mnuweb2.Visible)
            f.mnuweb2Open.PerformClick()
            f.mnuweb2.Close()
            Assert.True(f.panWeb23.Visible)
            Assert.Equal("%SystemDrive%\inetpub\logs\LogFiles", f.txtWeb23Dir.Text)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub StopsStartsRenamesAndRemovesASite()
        Dim f = Start()
        Try
            Dim vNode = Site(f, "Default Web Site")
            f.tvLeft.SelectedNode = vNode
            ' mnuwebWeb3 leaves the site at image 5 with the stopped text. Image 3 goes with the
            ' started text throughout these tests.
            f.mnuwebWeb3.PerformClick()
            Assert.Equal(5, vNode.ImageIndex)
            Assert.Equal("중지됨(http)", SiteRow(f, "Default Web Site").SubItems(2).Text)
            ' The site is selected again because SiteRow moved the selection to the sites folder.
            f.tvLeft.SelectedNode = vNode
            f.mnuwebWeb2.PerformClick()
            Assert.Equal(3, vNode.ImageIndex)
            f.mnuwebWeb1.PerformClick()
            Assert.Equal("시작됨(http)", SiteRow(f, "Default Web Site").SubItems(2).Text)

            ' The same stop and start checks are repeated on an FTP site, using that site's own
            ' menus.
            AddFTP(f, "Ftp1")
            Dim vFtp = Site(f, "Ftp1")
            f.tvLeft.SelectedNode = vFtp
            f.mnuftpSite3.PerformClick()
            Assert.Equal(5, vFtp.ImageIndex)
            Assert.Equal("중지됨(ftp)", SiteRow(f, "Ftp1").SubItems(2).Text)
            f.tvLeft.SelectedNode = vFtp
            f.mnuftp2SiteStart.PerformClick()
            Assert.Equal(3, vFtp.ImageIndex)
            f.mnuftpSite1.PerformClick()
            Assert.Equal("시작됨(ftp)", SiteRow(f, "Ftp1").SubItems(2).Text)

            f.tvLeft.SelectedNode = vNode
            f.mnuwebRename.PerformClick()
            ' The rename must update both the tree node and the lvSite row, and the old name must
            ' disappear from the list.
            Rename(f, vNode, "My Site")
            Assert.Equal("My Site", vNode.Text)
            Assert.NotNull(SiteRow(f, "My Site"))
            Assert.Null(SiteRow(f, "Default Web Site"))

            f.tvLeft.SelectedNode = vNode
            ' Removal is confirmed with Yes. Only Ftp1 is left, so both the tree and lvSite hold
            ' one site.
            MsgAnswer(Sub() f.mnuwebDel.PerformClick(), DialogResult.Yes)
            Assert.Equal(1, f.tvLeft.Nodes(0).Nodes(1).Nodes.Count)
            Assert.Null(SiteRow(f, "My Site"))
            Assert.Equal(1, f.lvSite.Items.Count)

            ' A site added after a removal keeps its feature pages to itself.
            AddWeb(f, "W2")
            OpenFeature(f, Site(f, "W2"), 23)
            f.txtWeb23Size.Text = "1024"
            LeaveAndReopen(f, Site(f, "W2"), 23)
            Assert.Equal("1024", f.txtWeb23Size.Text)
        Finally
            EndAll()
        End Try
    End Sub

    ' Starting or restarting a site checks that site's own binding, by the rule adding uses.
    <Fact>
    Public Sub StartingASiteChecksItsOwnBinding()
        Dim f = Start()
        Try
            AddWeb(f, "Shop", "8080")
            Dim vShop = Site(f, "Shop")
            f.tvLeft.SelectedNode = vShop
            ' Shop on port 8080 is stopped and started again. Nothing else uses 8080, so it
            ' returns to image 3 with the started text.
            f.mnuwebWeb3.PerformClick()
            f.tvLeft.SelectedNode = vShop
            f.mnuwebWeb2.PerformClick()
            Assert.Equal(3, vShop.ImageIndex)
            Assert.Equal("시작됨(http)", SiteRow(f, "Shop").SubItems(2).Text)

            ' Shop2 shares port 8080 with Shop, so starting it gives image 4, the conflict image.
            AddWeb(f, "Shop2", "8080")
            Dim vShop2 = Site(f, "Shop2")
            f.tvLeft.SelectedNode = vShop2
            f.mnuwebWeb1.PerformClick()
            Assert.Equal(4, vShop2.ImageIndex)

            ' The FTP site binds port 21, which no web site uses, so starting it gives image 3.
            AddFTP(f, "Ftp1")
            Dim vFtp = Site(f, "Ftp1")
            f.tvLeft.SelectedNode = vFtp
            f.mnuftpSite1.PerformClick()
            Assert.Equal(3, vFtp.ImageIndex)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub AddsAWebSiteMarkingAConflictAndAnFTPSite()
        Dim f = Start()
        Try
            ' Site2 takes the default port 80 and collides with Default Web Site, giving image 4
            ' and "충돌됨(http)". Site3 on 8080 starts cleanly.
            AddWeb(f, "Site2")
            Assert.Equal(4, Site(f, "Site2").ImageIndex)
            Assert.Equal("충돌됨(http)", SiteRow(f, "Site2").SubItems(2).Text)
            AddWeb(f, "Site3", "8080")
            Assert.Equal(3, Site(f, "Site3").ImageIndex)
            Assert.Equal("* on :8080 (http)", SiteRow(f, "Site3").SubItems(3).Text)

            AddFTP(f, "Ftp1")
            ' An added FTP site is tagged "ftp", which is what routes OpenFeature to lvFTP. Its
            ' binding defaults to port 21.
            Assert.Equal("ftp", Site(f, "Ftp1").Tag)
            Assert.Equal("* on :21 (ftp)", SiteRow(f, "Ftp1").SubItems(3).Text)
            OpenFeature(f, Site(f, "Ftp1"), 2)
            Assert.Equal("허용|모든 사용자||읽기", Row(f.lvFTP3.Items(0)))
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub EditsAWebSitesBindingsBasicAndAdvancedSettingsAndLimits()
        Dim f = Start()
        Try
            Dim n = Site(f, "Default Web Site")
            ' The first binding is edited from 80 to 81 and a second binding on 8080 is added.
            ' Each change goes through its own nested dialog.
            Dialog(n, f.mnuwebBinding, Sub(d)
                                        Dim b = CType(d, Iis.frmWebBind)
                                        b.lvWebBind.Items(0).Selected = True
                                        Modal(Sub() b.btnEdit.PerformClick(), Sub(a) Fill(a, "txtPort=81"))
                                        Modal(Sub() b.btnAdd.PerformClick(), Sub(a) Fill(a, "txtPort=8080"))
                                        b.btnClose.PerformClick()
                                    End Sub)
            ' The row shows only the first binding, so ":81" proves the edit rather than the
            ' addition.
            Assert.Equal("* on :81 (http)", SiteRow(f, "Default Web Site").SubItems(3).Text)
            Dialog(n, f.mnuwebBinding, Sub(d)
                                        Assert.Equal(2, CType(d, Iis.frmWebBind).lvWebBind.Items.Count)
                                        ' Setting DialogResult to Cancel closes the binding list
                                        ' without a further change.
                                        d.DialogResult = DialogResult.Cancel
                                    End Sub)

            Dialog(n, f.mnuweb2SetBase, Sub(d) Fill(d, "txtSiteDir=D:\www"))
            ' Column 4 shows the physical path. Both the basic settings dialog and the advanced
            ' property grid write it.
            Assert.Equal("D:\www", SiteRow(f, "Default Web Site").SubItems(4).Text)
            Dialog(n, f.mnuwebWebSet, Sub(d)
                                       ' A3 is changed directly on the object shown in the
                                       ' property grid, and then OK applies it.
                                       CType(CType(d, Iis.frmWebSiteHigh).proGrid.SelectedObject, Iis.clsWebSiteHigh).A3 = "E:\www"
                                       CType(d, Iis.frmWebSiteHigh).btnOk.PerformClick()
                                   End Sub)
            Assert.Equal("E:\www", SiteRow(f, "Default Web Site").SubItems(4).Text)

            Dialog(n, f.mnuweb2SiteLimit, Sub(d)
                                           Dim l = CType(d, Iis.frmWebBlock)
                                           ' The connection limit starts unchecked, and the value
                                           ' "100" must still be there when the dialog is opened
                                           ' again.
                                           Assert.False(l.chkConn.Checked)
                                           l.chkConn.Checked = True
                                           l.txtConn.Text = "100"
                                           l.btnOk.PerformClick()
                                       End Sub)
            Dialog(n, f.mnuweb2SiteLimit, Sub(d)
                                           Assert.Equal("100", CType(d, Iis.frmWebBlock).txtConn.Text)
                                           d.DialogResult = DialogResult.Cancel
                                       End Sub)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub EditsAnFTPSitesBindingsBasicAndAdvancedSettings()
        Dim f = Start()
        Try
            AddFTP(f, "Ftp1")
            Dim n = Site(f, "Ftp1")
            Dialog(n, f.mnuftpBinding, Sub(d)
                                        Dim b = CType(d, Iis.frmFTPBind)
                                        b.lvFTPBind.Items(0).Selected = True
                                        ' The FTP binding dialog is edited in place: the port goes
                                        ' into its own text box before Edit, with no nested
                                        ' dialog.
                                        b.txtPort.Text = "2121"
                                        b.btnEdit.PerformClick()
                                        b.btnClose.PerformClick()
                                    End Sub)
            Assert.Equal("* on :2121 (ftp)", SiteRow(f, "Ftp1").SubItems(3).Text)
            Dialog(n, f.mnuftp2SetBase, Sub(d) Fill(d, "txtSiteDir=D:\ftp"))
            Assert.Equal("D:\ftp", SiteRow(f, "Ftp1").SubItems(4).Text)
            Dialog(n, f.mnuftpSiteSet, Sub(d)
                                        Dim h = CType(d, Iis.frmFTPSiteHigh)
                                        ' A4 of the advanced settings object carries the site
                                        ' name, "Ftp1".
                                        Assert.Equal("Ftp1", CType(h.proGrid.SelectedObject, Iis.clsFTPSiteHigh).A4)
                                        CType(h.proGrid.SelectedObject, Iis.clsFTPSiteHigh).A3 = "E:\ftp"
                                        h.btnOk.PerformClick()
                                    End Sub)
            Assert.Equal("E:\ftp", SiteRow(f, "Ftp1").SubItems(4).Text)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub WebFeaturePagesLoadFromTheSiteAndSaveOnLeaving()
        Dim f = Start()
        Try
            Dim n = Site(f, "Default Web Site")
            OpenFeature(f, n, 16)
            Dialog(Nothing, f.mnuWeb17Add, Sub(d) Fill(d, "txtName=X-A", "txtValue=1"))
            LeaveAndReopen(f, n, 16)
            Assert.Equal("X-A", f.lvWeb17.Items(1).Text)

            OpenFeature(f, n, 17)
            RightClick(f.lvWeb32, New Point(5, 5))
            Assert.True(f.mnuWeb32.Visible)
            Dialog(Nothing, f.mnuWeb32Add, Sub(d) Fill(d, "txtIPA=10.0.0.1"))
            f.mnuWeb32.Close()
            LeaveAndReopen(f, n, 17)
            Assert.Equal("10.0.0.1", f.lvWeb32.Items(0).SubItems(1).Text)

            OpenFeature(f, n, 18)
            Dialog(Nothing, f.mnuWeb18Add, Sub(d) Fill(d, "txtName=F", "txtValue=f.dll"))
            LeaveAndReopen(f, n, 18)
            Assert.Equal("f.dll", f.lvWeb18.Items(0).SubItems(1).Text)

            OpenFeature(f, n, 19)
            Dialog(Nothing, f.mnuWeb19Add, Sub(d) Fill(d, "txtName=.abc", "txtValue=a/b"))
            LeaveAndReopen(f, n, 19)
            ' The added entry is checked at the end of the list.
            Assert.Equal(".abc", f.lvWeb19.Items(f.lvWeb19.Items.Count - 1).Text)

            OpenFeature(f, n, 21)
            Dialog(Nothing, f.mnuWeb21Add, Sub(d) Fill(d, "txtName=home.htm"))
            LeaveAndReopen(f, n, 21)
            ' The list has four entries before the addition (see AnsweringNoOnLeaving), so
            ' "home.htm" is the fifth, at index 4.
            Assert.Equal("home.htm", f.lvWeb21.Items(4).Text)

            OpenFeature(f, n, 23)
            f.rdoWeb23B.Checked = True
            f.txtWeb23Size.Text = "1024"
            LeaveAndReopen(f, n, 23)
            Assert.True(f.rdoWeb23B.Checked)
            Assert.Equal("1024", f.txtWeb23Size.Text)

            OpenFeature(f, n, 26)
            Dialog(Nothing, f.mnuWeb26Add, Sub(d) Fill(d, "txtCode=599", "txtA=x.htm"))
            LeaveAndReopen(f, n, 26)
            Assert.Equal("599", f.lvWeb26.Items(9).Text)

            OpenFeature(f, n, 28)
            f.lvWeb28.Items(0).Selected = True
            f.mnuWeb28Use.PerformClick()
            LeaveAndReopen(f, n, 28)
            Assert.Equal("사용", f.lvWeb28.Items(0).SubItems(1).Text)

            OpenFeature(f, n, 8)
            f.txtWeb9Email.Text = "a@b.c"
            f.rdoWeb9B.Checked = True
            LeaveAndReopen(f, n, 8)
            Assert.Equal("a@b.c", f.txtWeb9Email.Text)
            Assert.True(f.rdoWeb9B.Checked)

            OpenFeature(f, n, 10)
            Assert.True(f.rdoWeb11B.Checked)
            Assert.Equal("ASP.NET_SessionId", f.txtweb11Cookname.Text)
            f.rdoWeb11D.Checked = True
            f.txtweb11Cookname.Text = "SID"
            LeaveAndReopen(f, n, 10)
            Assert.True(f.rdoWeb11D.Checked)
            Assert.Equal("SID", f.txtweb11Cookname.Text)
            ' The cookie timeout was not touched and must keep "20" after saving.
            Assert.Equal("20", f.txtweb11CookTime.Text)

            OpenFeature(f, n, 15)
            CType(f.proGrid16.SelectedObject, Iis.clsWeb16).A3 = 5
            LeaveAndReopen(f, n, 15)
            ' A3 of the page's property grid object must keep the value 5 across leaving and
            ' reopening.
            Assert.Equal(5, CType(f.proGrid16.SelectedObject, Iis.clsWeb16).A3)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub FTPFeaturePagesLoadFromTheSiteAndSaveOnLeaving()
        Dim f = Start()
        Try
            AddFTP(f, "Ftp1")
            Dim n = Site(f, "Ftp1")
            OpenFeature(f, n, 1)
            Assert.False(f.chkFTP2E.Checked)
            ' An untouched page raises no question when left. The test expects MsgAnswer to throw
            ' a plain Exception when no message box appears.
            Assert.Throws(Of Exception)(Sub() MsgAnswer(Sub() f.tvLeft.SelectedNode = f.tvLeft.Nodes(0))) ' untouched: nothing to ask
            ' Leaving closed the page, so it is opened again before the change is made.
            OpenFeature(f, n, 1)
            f.chkFTP2E.Checked = True
            LeaveAndReopen(f, n, 1)
            Assert.True(f.chkFTP2E.Checked)

            OpenFeature(f, n, 0)
            Dialog(Nothing, f.mnuFTP1Allow, Sub(d) Fill(d, "txtIPA=10.0.0.2"))
            LeaveAndReopen(f, n, 0)
            Assert.Equal("10.0.0.2", f.lvFtp1.Items(0).SubItems(1).Text)

            OpenFeature(f, n, 2)
            ' "rdoD=" checks the deny option, and "chkWrite=" checks the write box.
            Dialog(Nothing, f.mnuFTP3Deny, Sub(d) Fill(d, "rdoD=", "txtD=bob", "chkWrite="))
            LeaveAndReopen(f, n, 2)
            Assert.Equal("거부|bob||쓰기", Row(f.lvFTP3.Items(1)))

            OpenFeature(f, n, 4)
            f.rdoFTP5B.Checked = True
            f.txtFTP5Size.Text = "2048"
            LeaveAndReopen(f, n, 4)
            Assert.Equal("2048", f.txtFTP5Size.Text)
            Assert.Equal("", f.txtWeb23Size.Text) ' the web site's log box is not the FTP one

            OpenFeature(f, n, 9)
            f.lvFTP10.Items(0).Selected = True
            RightClick(f.lvFTP10, New Point(5, 5))
            ' The use item toggles the selected row, and the row must read "사용" after reopening.
            f.mnuFTP10Use.PerformClick()
            f.mnuFTP10.Close()
            LeaveAndReopen(f, n, 9)
            Assert.Equal("사용", f.lvFTP10.Items(0).SubItems(1).Text)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub RightClicksShowTheMenuTheNodeOrItemCallsFor()
        Dim f = Start()
        Try
            Dim vMenus As ContextMenuStrip() = {f.cmenu, f.dmenu, f.mnuweb, f.mnuftp}
            Dim vShown = Function(n As TreeNode) As ContextMenuStrip
                             ' The right-click lands 2 pixels inside the node's bounds. The
                             ' function records which of the four menus became visible, closes it,
                             ' and checks that the click also selected the node.
                             RightClick(f.tvLeft, New Point(n.Bounds.X + 2, n.Bounds.Y + 2))
                             Dim vMenu = vMenus.FirstOrDefault(Function(m) m.Visible)
                             If vMenu IsNot Nothing Then vMenu.Close()
                             Assert.Same(n, f.tvLeft.SelectedNode)
                             Return vMenu
                         End Function
            Assert.Same(f.cmenu, vShown(f.tvLeft.Nodes(0)))
            ' The pools node shows none of the four menus, so vShown returns Nothing for it.
            Assert.Null(vShown(f.tvLeft.Nodes(0).Nodes(0)))
            Assert.Same(f.dmenu, vShown(f.tvLeft.Nodes(0).Nodes(1)))
            Assert.Same(f.mnuweb, vShown(Site(f, "Default Web Site")))

            ' no feature selected: no 열기
            f.lvWeb.SelectedItems.Clear()
            ' With no feature selected, the menu still opens but hides its open item.
            RightClick(f.lvWeb, New Point(5, 5))
            Assert.False(f.mnuweb2Open.Visible)
            f.mnuweb2.Close()
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub RenameAndAddRefuseABlankOrUsedName()
        Dim f = Start()
        Try
            AddWeb(f, "Site2", "8080")
            Dim vNode = Site(f, "Site2")
            ' A single space counts as blank, and the name "Default Web Site" is already used.
            ' Each refusal must keep the label "Site2".
            For Each vName In {" ", "Default Web Site"}
                f.tvLeft.SelectedNode = vNode
                f.mnuwebRename.PerformClick()
                Assert.Equal(If(vName = " ", "사이트 이름을 지정해야 합니다.", "이 이름을 가진 사이트가 이미 있습니다."),
                             MsgAnswer(Sub() Rename(f, vNode, vName)))
                Assert.Equal("Site2", vNode.Text)
            Next
            Assert.NotNull(SiteRow(f, "Site2"))

            Modal(Sub() f.cmnuSiteAdd.PerformClick(),
                  Sub(d)
                      ' The first Fill has no name and is refused. The second keeps the directory
                      ' already typed and adds the used name "Site2", which is refused too, so
                      ' Cancel leaves two sites.
                      Assert.Equal("사이트 이름을 지정해야 합니다.", MsgAnswer(Sub() Fill(d, "txtSiteDir=C:\x")))
                      Assert.Equal("이 이름을 가진 사이트가 이미 있습니다.", MsgAnswer(Sub() Fill(d, "txtSite=Site2")))
                      d.DialogResult = DialogResult.Cancel
                  End Sub)
            Assert.Equal(2, f.tvLeft.Nodes(0).Nodes(1).Nodes.Count)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub ConflictIsCheckedWhenASiteHasTwoBindings()
        Dim f = Start()
        Try
            AddWeb(f, "Site2", "8080")
            Dim vNode = Site(f, "Site2")
            Assert.Equal(3, vNode.ImageIndex)
            Dialog(vNode, f.mnuwebBinding, Sub(d)
                                        Dim b = CType(d, Iis.frmWebBind)
                                        b.lvWebBind.Items(0).Selected = True
                                        ' Site2 starts at 8080 with image 3. Its first binding is
                                        ' then moved to 80, taken by Default Web Site, so the
                                        ' added 8081 does not prevent the conflict, image 4.
                                        Modal(Sub() b.btnEdit.PerformClick(), Sub(a) Fill(a, "txtPort=80"))
                                        Modal(Sub() b.btnAdd.PerformClick(), Sub(a) Fill(a, "txtPort=8081"))
                                        b.btnClose.PerformClick()
                                    End Sub)
            Assert.Equal(4, vNode.ImageIndex)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub AnsweringNoOnLeavingKeepsTheSavedValue()
        Dim f = Start()
        Try
            Dim n = Site(f, "Default Web Site")
            OpenFeature(f, n, 21)
            Dialog(Nothing, f.mnuWeb21Add, Sub(d) Fill(d, "txtName=home.htm"))
            ' No discards the added entry, so reopening shows the original four.
            Assert.Equal(Ask, MsgAnswer(Sub() f.tvLeft.SelectedNode = f.tvLeft.Nodes(0), DialogResult.No))
            OpenFeature(f, n, 21)
            Assert.Equal(4, f.lvWeb21.Items.Count)
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim f = Start()
        ' vMdi is captured before the exit so that IsDisposed is read on the instance that was
        ' actually running.
        Dim vMdi = Iis.My.MyProject.Forms.mdiMain
        f.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
