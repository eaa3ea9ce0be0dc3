Imports IEC = pcIEC

Public Class PcIECTests

    Private Function Start() As IEC.frmMain
        IEC.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return IEC.My.MyProject.Forms.frmMain
    End Function

    ' Opens 보안 and gives the zone icons four colours, so that the icon shown tells them apart.
    Private Function Security() As IEC.frmMain
        Dim vMain = Start()
        ' tP2 is the 보안 page.
        vMain.tabMain.SelectedTab = vMain.tP2
        ' The first four images become solid 32x32 bitmaps in different colours, so a single pixel
        ' tells which image picStep1Icon shows.
        Dim vColor() As Color = {Color.Red, Color.Lime, Color.Blue, Color.Yellow}
        For i = 0 To 3
            Dim vBmp As New Bitmap(32, 32)
            Using g = Graphics.FromImage(vBmp)
                g.Clear(vColor(i))
            End Using
            vMain.imgListM.Images(i) = vBmp
        Next
        Pump()
        Return vMain
    End Function

    Private Sub Pick(ByVal vMain As IEC.frmMain, ByVal vIdx As Integer)
        vMain.lvStep1.Items(vIdx).Selected = True
        Pump()
    End Sub

    <Fact>
    Public Sub StartShowsTheSevenTabsInsideMdiMain()
        Try
            Dim vMain = Start()
            Assert.Same(IEC.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            Assert.True(vMain.Visible)
            Assert.Equal("인터넷 옵션", vMain.Text)
            Assert.Equal({"일반", "보안", "개인 정보", "내용", "연결", "프로그램", "고급"},
                         vMain.tabMain.TabPages.Cast(Of TabPage)().Select(Function(t) t.Text).ToArray())
        Finally
            IEC.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    ' Each zone shows its own panel in A's place, its icon and its name; the others are hidden.
    <Fact>
    Public Sub EachZoneShowsItsPanelIconAndTitle()
        Try
            Dim vMain = Security()
            Dim vPan() As Panel = {vMain.panStep1A, vMain.panStep1B, vMain.panStep1C, vMain.panStep1D}
            ' The sequence is out of order and ends on zone 0, so each pick follows a different
            ' zone. A panel left visible by the previous pick would fail the inner loop.
            For Each i In {3, 1, 2, 0}
                Pick(vMain, i)
                For k = 0 To 3
                    Assert.Equal(k = i, vPan(k).Visible)
                Next
                ' Every panel takes panStep1A's bounds, so all four occupy one place.
                Assert.Equal(vMain.panStep1A.Bounds, vPan(i).Bounds)
                Assert.Equal(vMain.lvStep1.Items(i).Text, vMain.lblStep1Title.Text)
                ' Pixel (0,0) of the shown icon must match the colour of that zone's image.
                Assert.Equal(CType(vMain.imgListM.Images(i), Bitmap).GetPixel(0, 0), CType(vMain.picStep1Icon.Image, Bitmap).GetPixel(0, 0))
            Next
        Finally
            IEC.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    ' Clicking beside the zones clears the selection: the last zone stays shown.
    <Fact>
    Public Sub ClearingTheSelectionKeepsTheLastZone()
        Try
            Dim vMain = Security()
            Pick(vMain, 3)
            ' Clearing the selection this way picks no new zone, so zone 3, 제한된 사이트, stays shown.
            vMain.lvStep1.SelectedItems.Clear()
            Pump()
            Assert.True(vMain.panStep1D.Visible)
            Assert.False(vMain.panStep1A.Visible)
            Assert.Equal("제한된 사이트", vMain.lblStep1Title.Text)
        Finally
            IEC.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub OkCancelAndClosingEndTheProgram()
        ' Unlike the display page, 확인 and 취소 here end the program with no question to answer.
        Dim vEnd() As Action(Of IEC.frmMain) = {Sub(f) f.btnOk.PerformClick(), Sub(f) f.btnCancel.PerformClick(), Sub(f) f.Close()}
        Try
            For Each vWay In vEnd
                Dim vMain = Start()
                ' The parent is captured before closing, because the default instance read
                ' afterwards would be a new form.
                Dim vMdi = vMain.MdiParent
                vWay(vMain)
                Pump(1500)
                Assert.True(vMain.IsDisposed)
                Assert.True(vMdi.IsDisposed)
            Next
        Finally
            IEC.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
