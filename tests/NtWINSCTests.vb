Imports Wins = ntWINSC

Public Class NtWINSCTests

    Private Function Start() As Wins.frmMain
        Wins.My.MyProject.Forms.mdiMain.Show() : Pump()
        Return Wins.My.MyProject.Forms.frmMain
    End Function

    Private Sub Quit()
        Wins.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' Opens 레코드 표시 from the given menu item, lets fill set the dialog, and presses 지금 찾기.
    Private Sub Find(ByVal vEntry As ToolStripItem, ByVal fill As Action(Of Wins.frmRecord))
        Modal(Sub() vEntry.PerformClick(),
              Sub(f)
                  ' fill runs before btnOk, so it only sets fields. btnOk then runs the search and
                  ' closes the dialog.
                  fill(CType(f, Wins.frmRecord))
                  CType(f, Wins.frmRecord).btnOk.PerformClick()
              End Sub)
    End Sub

    ' The list as the user reads it: "name|ip" per row.
    Private Function Rows(ByVal vMain As Wins.frmMain) As String()
        ' SubItems(2) is the column holding the IP in these rows.
        Return vMain.lvMain.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & "|" & i.SubItems(2).Text).ToArray()
    End Function

    <Fact>
    Public Sub FindNowWithNoFilterShowsAllRecords()
        Dim vMain = Start()
        Try
            ' The list starts empty until a search runs.
            Assert.Empty(vMain.lvMain.Items)
            Find(vMain.mnuActionRecord, Sub(r) Assert.Equal("레코드 표시", r.Text))
            ' No filter returns all six records. DEMOHOST appears twice, each time with the same
            ' IP.
            Assert.Equal({"DEMOHOST|192.168.0.1", "DEMOHOST|192.168.0.1", "PC01|192.168.0.11", "PC02|192.168.0.12",
                          "WORKGROUP|192.168.0.11", "WORKGROUP|192.168.0.12"}, Rows(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub ActiveRegistrationsMenuFindsRecordsByName()
        Dim vMain = Start()
        Try
            Dim vNode = vMain.tvLeft.Nodes(0).Nodes(0).Nodes(0)
            Assert.Equal("활성 등록", vNode.Text)
            ' The first item of the node's context menu opens the same dialog as the Action menu.
            Find(vNode.ContextMenuStrip.Items(0),
                 Sub(r)
                     r.chkP11.Checked = True
                     ' The padded name still finds DEMOHOST, so the name is matched without its
                     ' surrounding spaces.
                     r.txtP12.Text = " DEMOHOST "
                 End Sub)
            Assert.Equal({"DEMOHOST|192.168.0.1", "DEMOHOST|192.168.0.1"}, Rows(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub FindsRecordsByIP()
        Dim vMain = Start()
        Try
            Find(vMain.mnuActionRecord,
                 Sub(r)
                     r.chkP14.Checked = True
                     r.ipP15.Text = "192.168.0.12"
                 End Sub)
            ' Only the two rows with exactly that IP match.
            Assert.Equal({"PC02|192.168.0.12", "WORKGROUP|192.168.0.12"}, Rows(vMain))
        Finally
            Quit()
        End Try
    End Sub

    ' The IP filter once replaced the name filter; a subnet mask once replaced the IP filter.
    <Fact>
    Public Sub NameAndIPFiltersJoinAndASubnetMaskKeepsTheIPFilter()
        Dim vMain = Start()
        Try
            Find(vMain.mnuActionRecord,
                 Sub(r)
                     r.chkP11.Checked = True
                     r.txtP12.Text = "WORKGROUP"
                     r.chkP14.Checked = True
                     r.ipP15.Text = "192.168.0.11"
                 End Sub)
            ' Both filters apply together: WORKGROUP and .11 leave one row of the six.
            Assert.Equal({"WORKGROUP|192.168.0.11"}, Rows(vMain))
            Find(vMain.mnuActionRecord,
                 Sub(r)
                     r.chkP14.Checked = True
                     r.ipP15.Text = "192.168.0.11"
                     r.chkP16.Checked = True
                     ' With the mask checked, the result still holds only the two .11 rows, not
                     ' every row sharing the first three octets.
                     r.ipP17.Text = "255.255.255.0"
                 End Sub)
            Assert.Equal({"PC01|192.168.0.11", "WORKGROUP|192.168.0.11"}, Rows(vMain))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub AnEmptyCheckedFieldIsRefusedAndTheDialogStaysOpen()
        Dim vMain = Start()
        Try
            Const vIP As String = "필터링할 레코드의 IP 주소를 입력하거나 IP 주소 필터를 비활성화하십시오."
            Modal(Sub() vMain.mnuActionRecord.PerformClick(),
                  Sub(f)
                      Dim r = CType(f, Wins.frmRecord)
                      r.chkP11.Checked = True
                      ' Spaces alone count as empty, so the name filter is refused.
                      r.txtP12.Text = "  "
                      Assert.Equal("필터링할 이름 패턴을 입력하거나 이름 필터를 비활성화하십시오.", MsgAnswer(Sub() r.btnOk.PerformClick()))
                      r.chkP11.Checked = False
                      r.chkP14.Checked = True
                      ' The IP filter checked with its box empty is refused.
                      Assert.Equal(vIP, MsgAnswer(Sub() r.btnOk.PerformClick()))
                      r.ipP15.Text = "192.168.0.11"
                      r.chkP16.Checked = True
                      ' With an IP given but the mask checked and left empty, the same IP message
                      ' comes back.
                      Assert.Equal(vIP, MsgAnswer(Sub() r.btnOk.PerformClick()))
                      Assert.True(r.Visible)
                      r.btnCancel.PerformClick()
                  End Sub)
            ' Cancelling after the refusals runs no search, so the list stays empty.
            Assert.Empty(vMain.lvMain.Items)
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim vMain = Start()
        Dim vMdi = Wins.My.MyProject.Forms.mdiMain
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
