Imports System.Reflection
Imports Xunit
Imports Iis = ntIISC

Public Class NtIISCTests

    Private Function Start() As Iis.frmMain
        Iis.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Iis.My.MyProject.Forms.frmMain
    End Function

    Private Sub EndAll()
        Iis.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' Raises a protected event (On<name>) the way a user action would.
    Private Sub Raise(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, New Object() {e})
        Pump(50)
    End Sub

    Private Sub RightClick(ByVal c As Control, ByVal p As Point)
        Raise(c, "MouseUp", New MouseEventArgs(MouseButtons.Right, 1, p.X, p.Y, 0))
    End Sub

    ' Types a new label into the tree's edit box and ends the edit, as Enter does.
    Private Sub Rename(ByVal f As Iis.frmMain, ByVal node As TreeNode, ByVal label As String)
        f.tvLeft.Controls.OfType(Of TextBox)().First().Text = label
        node.EndEdit(False)
        Pump(50)
    End Sub

    Private Function Site(ByVal f As Iis.frmMain, ByVal name As String) As TreeNode
        Return f.tvLeft.Nodes(0).Nodes(1).Nodes.Cast(Of TreeNode)().First(Function(n) n.Text = name)
    End Function

    ' Selects a site node and opens the feature at index i of lvWeb (or lvFTP) by double-click.
    Private Sub OpenFeature(ByVal f As Iis.frmMain, ByVal node As TreeNode, ByVal i As Integer)
        f.tvLeft.SelectedNode = node
        Dim vList As ListView = If(CStr(node.Tag) = "ftp", f.lvFTP, f.lvWeb)
        vList.Items(i).Selected = True
        Raise(vList, "MouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
    End Sub

    Private Function SiteRow(ByVal f As Iis.frmMain, ByVal name As String) As ListViewItem
        f.tvLeft.SelectedNode = f.tvLeft.Nodes(0).Nodes(1)
        Return f.lvSite.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = name)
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
            Assert.Equal({"1", "시작됨(http)", "* on :80 (http)"}, {vRow.SubItems(1).Text, vRow.SubItems(2).Text, vRow.SubItems(3).Text})

            OpenFeature(f, Site(f, "Default Web Site"), 16)
            Assert.True(f.tpanWeb17.Visible)
            Assert.Equal("X-Powered-By", f.lvWeb17.Items(0).Text)

            ' 열기 from the list's context menu
            f.tvLeft.SelectedNode = f.tvLeft.Nodes(0)
            f.tvLeft.SelectedNode = Site(f, "Default Web Site")
            Assert.Equal(32, f.lvWeb.Items.Count)
            f.lvWeb.Items(23).Selected = True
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
            f.mnuwebWeb3.PerformClick()
            Assert.Equal(5, vNode.ImageIndex)
            Assert.Equal("중지됨(http)", SiteRow(f, "Default Web Site").SubItems(2).Text)
            f.tvLeft.SelectedNode = vNode
            f.mnuwebWeb2.PerformClick()
            Assert.Equal(3, vNode.ImageIndex)
            f.mnuwebWeb1.PerformClick()
            Assert.Equal("시작됨(http)", SiteRow(f, "Default Web Site").SubItems(2).Text)

            f.tvLeft.SelectedNode = vNode
            f.mnuwebRename.PerformClick()
            Rename(f, vNode, "My Site")
            Assert.Equal("My Site", vNode.Text)
            Assert.NotNull(SiteRow(f, "My Site"))
            Assert.Null(SiteRow(f, "Default Web Site"))

            f.tvLeft.SelectedNode = vNode
            MsgAnswer(Sub() f.mnuwebDel.PerformClick(), DialogResult.Yes)
            Assert.Equal(0, f.tvLeft.Nodes(0).Nodes(1).Nodes.Count)
            Assert.Equal(0, f.lvSite.Items.Count)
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
                             RightClick(f.tvLeft, New Point(n.Bounds.X + 2, n.Bounds.Y + 2))
                             Dim vMenu = vMenus.FirstOrDefault(Function(m) m.Visible)
                             If vMenu IsNot Nothing Then vMenu.Close()
                             Assert.Same(n, f.tvLeft.SelectedNode)
                             Return vMenu
                         End Function
            Assert.Same(f.cmenu, vShown(f.tvLeft.Nodes(0)))
            Assert.Null(vShown(f.tvLeft.Nodes(0).Nodes(0)))
            Assert.Same(f.dmenu, vShown(f.tvLeft.Nodes(0).Nodes(1)))
            Assert.Same(f.mnuweb, vShown(Site(f, "Default Web Site")))

            ' no feature selected: no 열기
            f.lvWeb.SelectedItems.Clear()
            RightClick(f.lvWeb, New Point(5, 5))
            Assert.False(f.mnuweb2Open.Visible)
            f.mnuweb2.Close()
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub RenameRefusesABlankName()
        Dim f = Start()
        Try
            Dim vNode = Site(f, "Default Web Site")
            f.tvLeft.SelectedNode = vNode
            f.mnuwebRename.PerformClick()
            Assert.Equal("사이트 이름을 지정해야 합니다.", MsgAnswer(Sub() Rename(f, vNode, " ")))
            Assert.Equal("Default Web Site", vNode.Text)
            Assert.NotNull(SiteRow(f, "Default Web Site"))
        Finally
            EndAll()
        End Try
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim f = Start()
        Dim vMdi = Iis.My.MyProject.Forms.mdiMain
        f.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
