Imports Rt = ntRouterC

Public Class NtRouterCTests

    ''' <summary>
    ''' Shows the MDI parent, pumps so its startup runs, then returns frmMain's default instance.
    ''' </summary>
    Private Function Start() As Rt.frmMain
        Rt.My.MyProject.Forms.mdiMain.Show() : Pump()
        Return Rt.My.MyProject.Forms.frmMain
    End Function

    Private Function Server(ByVal vMain As Rt.frmMain) As TreeNode
        ' The server node is the first child of the tree's root. The wizard adds its sub-nodes
        ' here.
        Return vMain.tvLeft.Nodes(0).Nodes(0)
    End Function

    ' 동작 > 구성 및 사용, then 다음 through the four steps and 마침.
    Private Sub Configure(ByVal vMain As Rt.frmMain)
        Modal(Sub() vMain.mnuActionSet.PerformClick(),
              Sub(f)
                  ' Four 다음 clicks: three move from step 1 to step 4, where the button reads 마침,
                  ' and the fourth finishes.
                  For i = 1 To 4 : DirectCast(f, Rt.frmNew).btnNext.PerformClick() : Next
              End Sub)
    End Sub

    Private Function Names(ByVal vNodes As TreeNodeCollection) As String
        Return String.Join(",", vNodes.Cast(Of TreeNode)().Select(Function(n) n.Text))
    End Function

    <Fact>
    Public Sub WizardFinishesAndTheConsoleShowsTheNewNodes()
        Dim vMain = Start()
        Try
            ' Before the wizard runs, the server has no child nodes.
            Assert.Equal(0, Server(vMain).Nodes.Count)
            Modal(Sub() vMain.mnuActionSet.PerformClick(),
                  Sub(f)
                      Dim vNew = DirectCast(f, Rt.frmNew)
                      vNew.btnNext.PerformClick()
                      Assert.True(vNew.panStep2.Visible AndAlso vNew.panStep2.Height > 100 AndAlso vNew.rdoStep2B.Checked)
                      vNew.btnNext.PerformClick() : vNew.btnNext.PerformClick()
                      Assert.Equal("마침", vNew.btnNext.Text)
                      vNew.btnNext.PerformClick()
                  End Sub)
            ' The four top nodes come in this order, so Nodes(2) is IPv4 and Nodes(3) is IPv6 in
            ' the asserts below.
            Assert.Equal("네트워크 인터페이스,원격 액세스 로깅 및 정책,IPv4,IPv6", Names(Server(vMain).Nodes))
            Assert.Equal("일반,고정 경로,IGMP,NAT", Names(Server(vMain).Nodes(2).Nodes))
            Assert.Equal("일반,고정 경로", Names(Server(vMain).Nodes(3).Nodes))
            Assert.Equal(4, Server(vMain).Nodes(1).ImageIndex)
            ' Once the server is configured, both the menu entry and the context-menu entry to the
            ' wizard are disabled.
            Assert.False(vMain.mnuActionSet.Enabled OrElse vMain.cmenuSet.Enabled)
        Finally
            Rt.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CancellingTheWizardLeavesTheServerUnconfigured()
        Dim vMain = Start()
        Try
            Modal(Sub() vMain.mnuActionSet.PerformClick(),
                  Sub(f)
                      Dim vNew = DirectCast(f, Rt.frmNew)
                      ' Three clicks reach the last step. Cancelling there, one click short of
                      ' finishing, must add nothing.
                      For i = 1 To 3 : vNew.btnNext.PerformClick() : Next
                      vNew.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal(0, Server(vMain).Nodes.Count)
            ' Cancelling leaves the module's shared table empty too, not only the tree.
            Assert.Equal(0, Rt.vdgView.Table.Rows.Count)
            ' Still offered, from the server's context menu as well; it opens at the first step.
            Modal(Sub() vMain.cmenuSet.PerformClick(),
                  Sub(f)
                      Assert.True(DirectCast(f, Rt.frmNew).panStep1.Visible)
                      DirectCast(f, Rt.frmNew).btnCancel.PerformClick()
                  End Sub)
        Finally
            Rt.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub BrowsingTheNodesNatListsItsInterfaces()
        Dim vMain = Start()
        Try
            Configure(vMain)
            ' Nodes(2).Nodes(3) is IPv4 > NAT, the fourth IPv4 child listed in the wizard test.
            vMain.tvLeft.SelectedNode = Server(vMain).Nodes(2).Nodes(3)
            Dim vRows = vMain.lvLevel1.Items.Cast(Of ListViewItem)().Select(
                Function(it) String.Join("|", it.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToArray()
            Assert.Equal({"로컬 영역 연결|Realtek 8139(A) PIC Fast Ethernet Adapter|192.168.0.10|0|0",
                          "로컬 영역 연결2|3Com Officeconnect NIC (3CSSOHO-TX)|203.0.113.80|1|1",
                          "내부|||1|1"}, vRows)
            ' Selecting IPv4 itself leaves the list empty.
            vMain.tvLeft.SelectedNode = Server(vMain).Nodes(2)
            Assert.Equal(0, vMain.lvLevel1.Items.Count)
        Finally
            Rt.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        ' Kept before the click, since My.Forms would hand out a fresh form after disposal. No
        ' Finally is needed, because the program disposes the parent itself.
        Dim vMdi = Rt.My.MyProject.Forms.mdiMain
        Dim vMain = Start()
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

    <Fact>
    Public Sub BackFromTheLastStepRestoresNextAndStopsAtTheFirst()
        Dim vMain = Start()
        Try
            Modal(Sub() vMain.mnuActionSet.PerformClick(),
                  Sub(f)
                      Dim vNew = DirectCast(f, Rt.frmNew)
                      For i = 1 To 3 : vNew.btnNext.PerformClick() : Next
                      ' From step 4, one back click must both show step 3 and restore the button
                      ' text from 마침 to 다음(&N) >.
                      vNew.btnBack.PerformClick()
                      Assert.Equal("다음(&N) >", vNew.btnNext.Text)
                      Assert.True(vNew.panStep3.Visible AndAlso Not vNew.panStep4.Visible)
                      vNew.btnBack.PerformClick() : vNew.btnBack.PerformClick()
                      Assert.True(vNew.panStep1.Visible AndAlso Not vNew.panStep2.Visible)
                      ' Two more back clicks reach step 1, where the back button is disabled.
                      Assert.False(vNew.btnBack.Enabled)
                      vNew.btnCancel.PerformClick()
                  End Sub)
        Finally
            Rt.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
