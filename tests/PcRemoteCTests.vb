Imports Rdc = pcRemoteC

Public Class PcRemoteCTests

    ''' <summary>
    ''' Showing mdiMain and pumping messages starts the program as it normally starts, with frmMain
    ''' as mdiMain's child.
    ''' </summary>
    Private Function Start() As Rdc.frmMain
        Rdc.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Rdc.My.MyProject.Forms.frmMain
    End Function

    <Fact>
    Public Sub StartShowsTheDialogInsideMdiMainWithSixTabsFilled()
        Try
            Dim vMain = Start()
            Assert.Same(Rdc.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            Assert.True(vMain.Visible)
            Assert.Equal({"일반", "디스플레이", "로컬 리소스", "프로그램", "작업 환경", "고급"},
                         vMain.tabMain.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).ToArray())
            ' Every tab page has controls of its own.
            Assert.All(vMain.tabMain.TabPages.Cast(Of TabPage)(), Sub(p) Assert.NotEmpty(p.Controls))
            Assert.Equal("최고 품질(32비트)", vMain.comP2Color.Text)
            Assert.Equal("전체 화면을 사용할 때만", vMain.comP3Keyboard.Text)
            Assert.Equal("메시지 표시", vMain.comP6.Text)
            ' After the pump, tabP5 shows its default speed: the seventh list entry, whose panel
            ' is panP5G.
            vMain.tabMain.SelectedTab = vMain.tabP5
            Pump()
            Assert.Equal("연결 품질을 자동으로 검색", vMain.comP5List.Text)
            Assert.True(vMain.panP5G.Visible)
        Finally
            Rdc.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    ' Each speed shows its own panel alone, moved from where the designer shrank it into panP5A's place.
    <Fact>
    Public Sub EachConnectionSpeedShowsItsPresetPanel()
        Try
            Dim vMain = Start()
            vMain.tabMain.SelectedTab = vMain.tabP5
            Dim vPanel() As Panel = {vMain.panP5A, vMain.panP5B, vMain.panP5C, vMain.panP5D, vMain.panP5E, vMain.panP5F, vMain.panP5G}
            ' panP5A's bounds are read once before the loop and used as the place every preset
            ' panel must take.
            Dim vPlace = vMain.panP5A.Bounds
            ' For each index a of comP5List, only panel a is visible, and it sits at panP5A's
            ' bounds.
            For a = 0 To 6
                vMain.comP5List.SelectedIndex = a
                Pump(50)
                Assert.Equal(Enumerable.Range(0, 7).Select(Function(b) b = a), vPanel.Select(Function(p) p.Visible))
                Assert.Equal(vPlace, vPanel(a).Bounds)
            Next
        Finally
            Rdc.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StartProgramBoxEnablesAndDisablesItsFields()
        Try
            Dim vMain = Start()
            vMain.tabMain.SelectedTab = vMain.tabP4
            Pump()
            Assert.False(vMain.txtP4A.Enabled)
            ' The check box turns both text boxes on and off together.
            vMain.chkP4Program.Checked = True
            Assert.True(vMain.txtP4A.Enabled AndAlso vMain.txtP4B.Enabled)
            vMain.chkP4Program.Checked = False
            Assert.False(vMain.txtP4A.Enabled OrElse vMain.txtP4B.Enabled)
        Finally
            Rdc.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    ' 연결 and closing the window both go through FormClosing, which lets mdiMain's timer close it.
    <Fact>
    Public Sub ConnectAndClosingEndTheProgram()
        Try
            Dim vMain = Start()
            Dim vMdi = vMain.MdiParent
            vMain.btnCnnOk.PerformClick()
            Pump(1500)
            Assert.True(vMdi.IsDisposed)

            ' My.Forms makes a new default instance once the old one is disposed, so the program
            ' can start again.
            vMain = Start()
            vMdi = vMain.MdiParent
            Assert.False(vMdi.IsDisposed)
            vMain.Close()
            Pump(1500)
            Assert.True(vMdi.IsDisposed)
        Finally
            ' Accessing the default instance after it was disposed makes a new one, which this
            ' disposes at once.
            Rdc.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
