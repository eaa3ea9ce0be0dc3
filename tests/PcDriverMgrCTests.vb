Imports Dm = pcDriverMgrC

Public Class PcDriverMgrCTests

    ''' <summary>
    ''' Showing mdiMain brings up frmMain as its MDI child, and the default instance is returned.
    ''' </summary>
    Private Function Start() As Dm.frmMain
        Dm.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Dm.My.MyProject.Forms.frmMain
    End Function

    Private Sub Finish()
        Dm.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' The category node with Tag "7", or the device node with Tag "7-1" under it.
    Private Function Node(ByVal vMain As Dm.frmMain, ByVal vTag As String) As TreeNode
        ' The category is found under the root by the part of the tag before the dash. Single
        ' throws if no node, or more than one, has that tag, so a wrong tag fails the test at
        ' once.
        Dim vCat = vMain.tvList.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) CStr(n.Tag) = vTag.Split("-"c)(0))
        If Not vTag.Contains("-") Then Return vCat
        Return vCat.Nodes.Cast(Of TreeNode)().Single(Function(n) CStr(n.Tag) = vTag)
    End Function

    ' Raises a tree mouse event (NodeMouseClick or NodeMouseDoubleClick) on a node as a user's click does.
    Private Sub Click(ByVal vMain As Dm.frmMain, ByVal vEvent As String, ByVal vNode As TreeNode, ByVal vButton As MouseButtons)
        ' A double-click event gets a click count of 2 and any other event gets 1; the position
        ' 10,5 is fixed.
        Raise(vMain.tvList, vEvent, New TreeNodeMouseClickEventArgs(vNode, vButton, If(vEvent.Contains("Double"), 2, 1), 10, 5))
    End Sub

    ' Runs action, which opens a properties dialog, closes it with 취소 and returns it.
    Private Function Prop(ByVal action As Action) As Dm.frmPropA
        ' Modal's result is cast once to close the dialog and once to return it. Each frmPropB
        ' dialog asserted below passes both casts.
        Return CType(Modal(action, Sub(f) CType(f, Dm.frmPropA).btnCancel.PerformClick()), Dm.frmPropA)
    End Function

    <Fact>
    Public Sub StartCopiesTheDeviceTreeIntoPdgView()
        Dim vMain = Start()
        Try
            Assert.Same(Dm.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            ' Start leaves the root expanded with 15 categories, and pdgView holds 66 rows.
            Assert.True(vMain.tvList.Nodes(0).IsExpanded)
            Assert.Equal(15, vMain.tvList.Nodes(0).Nodes.Count)
            Assert.Equal(66, Dm.modName.pdgView.Table.Rows.Count)
            ' Select filters the DataTable on its Tag column, and Single requires exactly one
            ' matching row.
            Dim vRow = Dm.modName.pdgView.Table.Select("Tag='7-1'").Single()
            Assert.Equal({"모니터", "일반 PnP 모니터"}, {vRow("Kind"), vRow("Name")})
            ' A device node counts as visible only once its category is expanded.
            Node(vMain, "7").Expand()
            Assert.True(Node(vMain, "7-1").IsVisible)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub CategoryPropertiesFromTheActionMenuAndTheContextMenu()
        Dim vMain = Start()
        Try
            vMain.tvList.SelectedNode = Node(vMain, "7")
            ' With a category selected, the action menu opens frmPropA itself. It is titled with
            ' the category name plus 속성 and shows an icon.
            Dim vDialog = Prop(Sub() vMain.mnuActionProp.PerformClick())
            Assert.IsType(Of Dm.frmPropA)(vDialog)
            Assert.Equal("모니터 속성", vDialog.Text)
            Assert.Equal("모니터", vDialog.lblHard.Text)
            Assert.NotNull(vDialog.picHard.Image)

            ' Right-clicking category 13 shows the context menu. Its 속성 then opens 13's dialog
            ' even though 7 was the selected node, so the right-clicked node is the one used.
            Click(vMain, "NodeMouseClick", Node(vMain, "13"), MouseButtons.Right)
            Assert.True(vMain.cMenu.Visible)
            vDialog = Prop(Sub() vMain.cmenuProp.PerformClick())
            Assert.Equal("포트 (COM 및 LPT) 속성", vDialog.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub DevicePropertiesByDoubleClickOrTheActionMenu()
        Dim vMain = Start()
        Try
            vMain.tvList.SelectedNode = Node(vMain, "1-1")
            ' Double-clicking a device opens its dialog; 1-1 opens frmPropB1, titled with the
            ' drive's name.
            Dim vDialog = Prop(Sub() Click(vMain, "NodeMouseDoubleClick", Node(vMain, "1-1"), MouseButtons.Left))
            Assert.IsType(Of Dm.frmPropB1)(vDialog)
            Assert.Equal("HL-DT-ST DVDRAM GH22NS50 속성", vDialog.Text)

            vMain.tvList.SelectedNode = Node(vMain, "4-1")
            ' The action menu reaches the same dialogs; for 4-1, lblHard shows the device name.
            vDialog = Prop(Sub() vMain.mnuActionProp.PerformClick())
            Assert.IsType(Of Dm.frmPropB4)(vDialog)
            Assert.Equal("ST35000418AS", vDialog.lblHard.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EachDeviceOpensTheDialogItsCategoryRoutesTo()
        Dim vMain = Start()
        Try
            ' Each case is written as tag|dialog type name. Category 7 routes to frmPropB16, and
            ' in categories 2, 8 and 13 two devices of the same category open different dialogs.
            For Each vCase In {"2-1|frmPropB2", "2-5|frmPropB2a", "3-1|frmPropB3", "8-5|frmPropB8", "8-6|frmPropB8a",
                               "7-1|frmPropB16", "12-1|frmPropB12", "13-1|frmPropB13", "13-2|frmPropB13a", "15-1|frmPropB15"}
                Dim vPart = vCase.Split("|"c)
                vMain.tvList.SelectedNode = Node(vMain, vPart(0))
                Dim vDialog = Prop(Sub() vMain.mnuActionProp.PerformClick())
                Assert.Equal(vPart(1), vDialog.GetType().Name)
                ' Every dialog is titled with its node's text followed by 속성.
                Assert.Equal(Node(vMain, vPart(0)).Text & " 속성", vDialog.Text)
            Next
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub TheRootOpensNothingAndACategoryOpensNothingOnDoubleClick()
        Dim vMain = Start()
        Try
            vMain.tvList.SelectedNode = vMain.tvList.Nodes(0)
            ' The root gets no context menu.
            Click(vMain, "NodeMouseClick", vMain.tvList.Nodes(0), MouseButtons.Right)
            Assert.False(vMain.cMenu.Visible)
            ' Prop throws "no dialog opened" when the action opens none, so the throw is how these
            ' assertions see that nothing opened.
            Dim vError = Assert.Throws(Of Exception)(Sub() Prop(Sub() vMain.mnuActionProp.PerformClick()))
            Assert.Equal("no dialog opened", vError.Message)

            vMain.tvList.SelectedNode = Node(vMain, "7")
            ' A category opens nothing on double-click, although the action menu opens its dialog.
            vError = Assert.Throws(Of Exception)(Sub() Prop(Sub() Click(vMain, "NodeMouseDoubleClick", Node(vMain, "7"), MouseButtons.Left)))
            Assert.Equal("no dialog opened", vError.Message)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        ' mdiMain is read before Start, so the check below looks at the instance that was shown
        ' and not a new one.
        Dim vMdi = Dm.My.MyProject.Forms.mdiMain
        Dim vMain = Start()
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
