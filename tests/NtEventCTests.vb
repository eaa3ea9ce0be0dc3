Imports Evt = ntEventC

''' <summary>
''' Uses the same Start and Quit pattern as the dorreVik tests: the MDI parent's default instance is
''' shown and then disposed, so each test gets fresh logs and settings.
''' </summary>
Public Class NtEventCTests

    Private Function Start() As Evt.frmMain
        Evt.My.MyProject.Forms.mdiMain.Show() : Pump()
        Return Evt.My.MyProject.Forms.frmMain
    End Function

    Private Sub Quit()
        Evt.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ' Selects a log under Windows 로그: 0 응용 프로그램, 1 보안, 2 Setup, 3 시스템, 4 Forwarded Events.
    Private Sub SelectLog(ByVal vMain As Evt.frmMain, ByVal i As Integer)
        ' Tree path: root node, then its first child (Windows 로그), then log i.
        vMain.tvLeft.SelectedNode = vMain.tvLeft.Nodes(0).Nodes(0).Nodes(i)
    End Sub

    ' The column i of each row, as the user reads it.
    Private Function Column(ByVal lv As ListView, Optional ByVal i As Integer = 0) As String()
        ' SubItems(0) is the item's own text, so the default gives the first column.
        Return lv.Items.Cast(Of ListViewItem)().Select(Function(it) it.SubItems(i).Text).ToArray()
    End Function

    Private Sub DoubleClick(ByVal lv As ListView, ByVal i As Integer, ByVal answer As Action(Of Form))
        lv.Items(i).Selected = True
        ' This list is handled through DoubleClick rather than MouseDoubleClick. The row is chosen
        ' by the selection set just before.
        Modal(Sub() Raise(lv, "DoubleClick", EventArgs.Empty), answer)
    End Sub

    ' The idx of the events marked as copied.
    Private Function Copied() As String()
        ' vdgView is a module-level table shared by the whole program. Rows marked Copy=1 are
        ' returned by their idx, which the tests compare with the list items' Tag values.
        Return Evt.modName.vdgView.Table.Select("Copy=1").Select(Function(r) r("idx").ToString).ToArray()
    End Function

    ''' <summary>
    ''' vCheck holds box indexes 0 to 4. Every listed box is checked and all others cleared, so
    ''' calling it with no indexes unchecks all five, which the filter test shows brings every level
    ''' back.
    ''' </summary>
    Private Sub Filter(ByVal vMain As Evt.frmMain, ByVal ParamArray vCheck() As Integer)
        Modal(Sub() vMain.mnuActionFilter.PerformClick(),
              Sub(f)
                  Dim d = DirectCast(f, Evt.frmFilter)
                  Dim vBox() As CheckBox = {d.chkP1B1, d.chkP1B2, d.chkP1B3, d.chkP1B4, d.chkP1B5}
                  For i = 0 To 4
                      vBox(i).Checked = vCheck.Contains(i)
                  Next
                  d.btnOk.PerformClick()
              End Sub)
    End Sub

    ' Opens 속성 on the selected log; answer gets the dialog.
    Private Sub Prop(ByVal vMain As Evt.frmMain, ByVal answer As Action(Of Evt.frmProp))
        ' Casts the dialog so callers can reach frmProp's controls directly.
        Modal(Sub() vMain.mnuActionProp.PerformClick(), Sub(f) answer(DirectCast(f, Evt.frmProp)))
    End Sub

    <Fact>
    Public Sub StartListsTheLogsAndALogListsItsEvents()
        Dim vMain = Start()
        Try
            Assert.Same(Evt.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            Assert.True(vMain.lvLevel1.Visible)
            Assert.Equal({"응용 프로그램", "보안", "Setup", "시스템", "Forwarded Events"}, Column(vMain.lvLevel1))
            SelectLog(vMain, 3)
            Assert.True(vMain.lvlevel2.Visible)
            ' The system log holds four events: level in column 0, event ID in column 3.
            Assert.Equal({"정보", "위험", "오류", "경고"}, Column(vMain.lvlevel2))
            Assert.Equal({"6005", "41", "7000", "1014"}, Column(vMain.lvlevel2, 3))
            SelectLog(vMain, 1)
            Assert.Equal({"4624", "4672", "4634"}, Column(vMain.lvlevel2, 3))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub EventPropertiesStepThroughTheListAndCopyMarksOneEvent()
        Dim vMain = Start()
        Try
            SelectLog(vMain, 3)
            DoubleClick(vMain.lvlevel2, 2,
                Sub(f)
                    Dim d = DirectCast(f, Evt.frmEvent)
                    ' The title carries the event ID and its source.
                    Assert.Equal("이벤트 속성 - 이벤트 7000, Service Control Manager", d.Text)
                    Assert.Equal({"시스템", "오류"}, {d.lblKind.Text, d.lblName.Text})
                    ' Next from row 2 reaches row 3, the last one, so Next turns off. The list
                    ' selection follows the dialog.
                    d.btnNext.PerformClick()
                    Assert.Equal("1014", d.lblEventID.Text)
                    Assert.False(d.btnNext.Enabled)
                    Assert.Equal(3, vMain.lvlevel2.SelectedItems(0).Index)
                    ' Two steps back from row 3 reach row 1, where both buttons are on.
                    d.btnPrev.PerformClick() : d.btnPrev.PerformClick()
                    Assert.Equal("41", d.lblEventID.Text)
                    Assert.True(d.btnPrev.Enabled And d.btnNext.Enabled)
                    ' Copy marks only the event on show. Copying the next one moves the mark, so
                    ' Copied always holds a single idx.
                    d.btnCopy.PerformClick()
                    Assert.Equal({vMain.lvlevel2.Items(1).Tag.ToString}, Copied())
                    d.btnNext.PerformClick() : d.btnCopy.PerformClick()
                    Assert.Equal({vMain.lvlevel2.Items(2).Tag.ToString}, Copied())
                    d.btnCancel.PerformClick()
                End Sub)
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub FilterByLevelKeepsThoseLevelsUntilCleared()
        Dim vMain = Start()
        Try
            SelectLog(vMain, 3)
            ' Boxes 0 and 3 select the 위험 and 오류 levels, leaving two of the four events.
            Filter(vMain, 0, 3)
            Assert.Equal({"위험", "오류"}, Column(vMain.lvlevel2))
            ' The filter is stored in the log's tree node Tag as five "|"-separated slots, with a
            ' level name in each checked slot and the rest empty.
            Assert.Equal("위험|||오류|", vMain.tvLeft.SelectedNode.Tag)
            ' Another log keeps its own unfiltered list of four.
            SelectLog(vMain, 0)
            Assert.Equal(4, vMain.lvlevel2.Items.Count)
            SelectLog(vMain, 3)
            Modal(Sub() vMain.mnuActionFilter.PerformClick(),
                  Sub(f)
                      Dim d = DirectCast(f, Evt.frmFilter)
                      ' Reopening the filter shows the choice saved in the Tag.
                      Assert.Equal({True, False, False, True, False}, {d.chkP1B1.Checked, d.chkP1B2.Checked, d.chkP1B3.Checked, d.chkP1B4.Checked, d.chkP1B5.Checked})
                      d.btnCancel.PerformClick()
                  End Sub)
            Filter(vMain)
            Assert.Equal({"정보", "위험", "오류", "경고"}, Column(vMain.lvlevel2))
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub LogPropertiesAreSavedAndShownAgain()
        Dim vMain = Start()
        Try
            SelectLog(vMain, 3)
            Prop(vMain, Sub(d)
                            ' The system log's size and default maximum of 20480 are shown before
                            ' any change.
                            Assert.Equal({"시스템", "1.07 MB"}, {d.lblKind.Text, d.lblSize.Text})
                            Assert.EndsWith("\System.evtx", d.txtDir.Text)
                            Assert.Equal(20480D, d.nupdownMax.Value)
                            ' The new maximum and retention option are stored per log: after 확인
                            ' they come back for the system log, while the security log keeps the
                            ' defaults.
                            d.nupdownMax.Value = 4096 : d.rdoOption3.Checked = True
                            d.btnOk.PerformClick()
                        End Sub)
            Prop(vMain, Sub(d)
                            Assert.Equal(4096D, d.nupdownMax.Value)
                            Assert.True(d.rdoOption3.Checked)
                            d.btnCancel.PerformClick()
                        End Sub)
            SelectLog(vMain, 1)
            Prop(vMain, Sub(d)
                            Assert.EndsWith("\Security.evtx", d.txtDir.Text)
                            Assert.Equal(20480D, d.nupdownMax.Value)
                            Assert.True(d.rdoOption1.Checked)
                            d.btnCancel.PerformClick()
                        End Sub)
        Finally
            Quit()
        End Try
    End Sub

    ' 1028 KB or less and an empty path are refused and the dialog stays open; 1029 is saved.
    <Fact>
    Public Sub LogPropertiesRefuseASmallSizeAndAnEmptyPath()
        Dim vMain = Start()
        Try
            SelectLog(vMain, 0)
            Prop(vMain, Sub(d)
                            d.nupdownMax.Value = 1028
                            ' MsgAnswer returns the refusal text, and the dialog stays open for
                            ' another try.
                            Assert.StartsWith("지정된 최대 로그 크기가 올바르지 않습니다.", MsgAnswer(Sub() d.btnOk.PerformClick()))
                            ' A path of only a space counts as empty and is refused.
                            d.nupdownMax.Value = 1029 : d.txtDir.Text = " "
                            Assert.Equal("로그 파일 경로는 비워둘 수 없습니다.", MsgAnswer(Sub() d.btnOk.PerformClick()))
                            Assert.True(d.Visible)
                            d.txtDir.Text = "D:\Logs\App.evtx"
                            d.btnOk.PerformClick()
                        End Sub)
            Prop(vMain, Sub(d)
                            ' The saved maximum reads back as "1029" through Decimal.ToString.
                            Assert.Equal({"D:\Logs\App.evtx", "1029"}, {d.txtDir.Text, d.nupdownMax.Value.ToString})
                            d.btnCancel.PerformClick()
                        End Sub)
        Finally
            Quit()
        End Try
    End Sub

    ' On Windows 로그 the 동작 items open nothing; on a log, 이벤트 속성 needs a selected event.
    <Fact>
    Public Sub ActionItemsNeedALogAndEventPropertiesAnEvent()
        Dim vMain = Start()
        Try
            Dim vNone = Sub(vItem As ToolStripMenuItem)
                            ' The answer only cancels, should a dialog appear. The test instead
                            ' expects Modal to fail with "no dialog opened" because the click
                            ' opened nothing.
                            Assert.Equal("no dialog opened", Assert.Throws(Of Exception)(
                                Sub() Modal(Sub() vItem.PerformClick(), Sub(f) f.DialogResult = DialogResult.Cancel)).Message)
                        End Sub
            ' At start no single log is selected, so filter, properties and event properties all
            ' open nothing.
            vNone(vMain.mnuActionFilter) : vNone(vMain.mnuActionProp) : vNone(vMain.mnuActionEvent)
            SelectLog(vMain, 3)
            ' With a log selected but no event chosen, 이벤트 속성 still opens nothing.
            vNone(vMain.mnuActionEvent)
        Finally
            Quit()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim vMain = Start()
        Dim vMdi = Evt.My.MyProject.Forms.mdiMain
        ' As in the dorreVik test, closing from the child's menu disposes the MDI parent, checked
        ' after a 1.5 s pump without calling Quit.
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
