Imports Nt = ntShareC

Public Class NtShareCTests

    Private Function Start() As Nt.frmMain
        Nt.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Nt.My.MyProject.Forms.frmMain
    End Function

    Private Sub Finish()
        Nt.My.MyProject.Forms.mdiMain.Dispose()
    End Sub

    ''' <summary>
    ''' Four levels down from the root is the node whose list shows the shares. Its NextNode is a
    ''' node the program restricts.
    ''' </summary>
    Private Function ShareNode(ByVal vMain As Nt.frmMain) As TreeNode
        Return vMain.tvLeft.Nodes(0).Nodes(0).Nodes(0).Nodes(0)
    End Function

    Private Function Item(ByVal vMain As Nt.frmMain, ByVal vName As String) As ListViewItem
        ' FirstOrDefault gives Nothing when no item has that text, which
        ' StopSharingRemovesTheShare relies on.
        Return vMain.lvlevel2.Items.Cast(Of ListViewItem)().FirstOrDefault(Function(i) i.Text = vName)
    End Function

    Private Function Row(ByVal vName As String) As DataRow
        ' Selects rows of the module's shared table by the name column. FirstOrDefault returns
        ' Nothing when no row matches.
        Return Nt.modName.vdgView.Table.Select("name='" & vName & "'").FirstOrDefault()
    End Function

    ' Runs the wizard from 동작 > 새 공유 to the end with its defaults and the given folder.
    Private Sub AddShare(ByVal vMain As Nt.frmMain, ByVal vDir As String)
        Modal(Sub() vMain.mnuActionShareNew.PerformClick(),
              Sub(f)
                  Dim w = CType(f, Nt.frmNew)
                  ' The first 다음 leaves the wizard's opening page for the folder step, whose path
                  ' box must be set before moving on.
                  w.btnNext.PerformClick()
                  w.txtStep1Dir.Text = vDir
                  ' Four more clicks pass the name step and the later steps and then finish,
                  ' keeping every default except the folder.
                  For i = 1 To 4
                      w.btnNext.PerformClick()
                  Next
              End Sub)
    End Sub

    ' Opens the selected share's properties, lets answer set them, and presses 확인.
    Private Sub EditProperties(ByVal vMain As Nt.frmMain, ByVal answer As Action(Of Nt.frmProp))
        Modal(Sub() vMain.emenuProp.PerformClick(),
              Sub(f)
                  answer(CType(f, Nt.frmProp))
                  ' btnOk is pressed after answer returns, so answer should only set fields and
                  ' leave closing to this helper.
                  CType(f, Nt.frmProp).btnOk.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub TreeListsTheFoldersTheSharesAndRestrictsTheRest()
        Dim vMain = Start()
        Try
            Assert.True(vMain.lvLevel1.Visible)
            ' With no node selected, the top list shows the three categories.
            Assert.Equal({"공유", "세션", "열린 파일"}, vMain.lvLevel1.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            Assert.True(vMain.lvlevel2.Visible)
            ' These four administrative shares exist before any test adds one.
            Assert.Equal({"ADMIN$", "C$", "D$", "IPC$"}, vMain.lvlevel2.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray())
            vMain.tvLeft.SelectedNode = ShareNode(vMain).NextNode
            Assert.True(vMain.panSubEtc.Visible)
            Assert.False(vMain.lvlevel2.Visible)
            Assert.Equal("기능 제한", vMain.lblEtcTitle.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub WizardAddsAShareWithItsDescriptionOfflineSettingAndPermissions()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            Modal(Sub() vMain.mnuActionShareNew.PerformClick(),
                  Sub(f)
                      Dim w = CType(f, Nt.frmNew)
                      Assert.Equal(New Size(599, 300), w.panStep1.Size)
                      w.btnNext.PerformClick()
                      w.txtStep1Dir.Text = "C:\Docs\Public"
                      w.btnNext.PerformClick()
                      ' The name step proposes the folder's last segment: C:\Docs\Public gives
                      ' Public.
                      Assert.Equal("Public", w.txtStep3Name.Text)
                      w.txtStep3Help.Text = "팀 문서"
                      Modal(Sub() w.btnStep3Value.PerformClick(),
                            Sub(o)
                                CType(o, Nt.frmOffSet).rdo2.Checked = True
                                CType(o, Nt.frmOffSet).btnOk.PerformClick()
                            End Sub)
                      ' Back to the folder and forward again keeps the offline choice.
                      w.btnBack.PerformClick() : w.btnNext.PerformClick()
                      w.btnNext.PerformClick()
                      ' rdoStep4B picks the permission choice that gives Value2 two entries,
                      ' Everyone and Administrators, as asserted below.
                      w.rdoStep4B.Checked = True
                      w.btnNext.PerformClick()
                      w.btnNext.PerformClick()
                  End Sub)
            Dim vItem = Item(vMain, "Public")
            Assert.Equal("C:\Docs\Public", vItem.SubItems(1).Text)
            Assert.Equal("팀 문서", vItem.SubItems(4).Text)
            ' Value1 and Value2 are stored as strings. Value2 holds one entry per account, joined
            ' by ChrW(18), with each entry's fields split by "|".
            Assert.Equal("0|1|1", Row("Public")("Value1"))
            Assert.Equal("Everyone|0,0,1|0,0,0" & ChrW(18) & "Administrators|1,1,1|0,0,0", Row("Public")("Value2"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub EveryNewShareEntryOpensTheWizard()
        Dim vMain = Start()
        Try
            For Each vEntry In {vMain.mnuActionShareNew, vMain.mnuActionMakeNew, vMain.dmenuShareNew, vMain.dmenuMakeNew}
                ' Modal returns the dialog it drove, so the type check proves that each of the
                ' four entries opened frmNew.
                Dim vDialog = Modal(Sub() vEntry.PerformClick(), Sub(f) CType(f, Nt.frmNew).btnCancel.PerformClick())
                Assert.IsType(Of Nt.frmNew)(vDialog)
            Next
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub WizardRefusesAnEmptyOrBadPathANameWithDollarAndADuplicate()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            ' A share named Public exists first, so naming a later share Public is a duplicate.
            AddShare(vMain, "C:\Docs\Public")
            Modal(Sub() vMain.mnuActionShareNew.PerformClick(),
                  Sub(f)
                      Dim w = CType(f, Nt.frmNew)
                      w.btnNext.PerformClick()
                      ' An empty folder path is refused on the folder step.
                      Assert.Equal("폴더 경로 필드가 비어 있을 수 없습니다.", MsgAnswer(Sub() w.btnNext.PerformClick()))
                      w.txtStep1Dir.Text = "Public"
                      ' A path with no drive or folder separator is refused as wrong.
                      Assert.Equal("폴더 경로 필드가 잘못 되었습니다.", MsgAnswer(Sub() w.btnNext.PerformClick()))
                      w.txtStep1Dir.Text = "D:\Pub$"
                      ' D:\Pub$ passes the path check, and the name step proposes Pub$, which is
                      ' then refused for its $.
                      w.btnNext.PerformClick()
                      Assert.Equal("공유 이름 필드에는 기호를 사용할 수 없습니다.", MsgAnswer(Sub() w.btnNext.PerformClick()))
                      w.txtStep3Name.Text = "Public"
                      ' Public matches the share added above. The message names it, and the wizard
                      ' stays on the name step.
                      Assert.Equal("Public 이름을 가진 공유가 이미 있습니다. 다른 이름을 선택하십시오.", MsgAnswer(Sub() w.btnNext.PerformClick()))
                      Assert.True(w.panStep3.Visible)
                      w.btnCancel.PerformClick()
                  End Sub)
            ' Four built-in shares plus Public gives 5. The cancelled wizard added nothing.
            Assert.Equal(5, vMain.lvlevel2.Items.Count)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub StopSharingRemovesTheShare()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            Item(vMain, "D$").Selected = True
            ' emenuShareStop acts on the selected list item, here D$.
            vMain.emenuShareStop.PerformClick()
            Assert.Null(Item(vMain, "D$"))
            ' The share is gone from both the list and the shared table.
            Assert.Null(Row("D$"))
            ' Four shares minus D$ leaves 3.
            Assert.Equal(3, vMain.lvlevel2.Items.Count)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub PropertiesAreSavedOnOk()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            AddShare(vMain, "D:\Music")
            Item(vMain, "Music").Selected = True
            EditProperties(vMain,
                Sub(p)
                    p.txtP1Help.Text = "노래"
                    ' These edits, with the offline choice below, are written to the Help and
                    ' Value1 fields only when btnOk is pressed by EditProperties.
                    p.rdoP1B.Checked = True
                    p.nupdownP1B.Value = 5
                    Modal(Sub() p.btnP1Value.PerformClick(),
                          Sub(o)
                              CType(o, Nt.frmOffSet).rdo3.Checked = True
                              CType(o, Nt.frmOffSet).btnOk.PerformClick()
                          End Sub)
                    ' Switching to the second tab and pumping lets its grid come up before its
                    ' cells are set.
                    p.tabMain.SelectedIndex = 1
                    Pump()
                    p.dgStep5.Rows(0).Cells(1).Value = True
                    p.dgStep5.Rows(1).Cells(2).Value = True
                End Sub)
            Assert.Equal("노래", Item(vMain, "Music").SubItems(4).Text)
            Assert.Equal("노래", Row("Music")("Help"))
            Assert.Equal("1|5|2", Row("Music")("Value1"))
            ' Only the Everyone entry is present, the one AddShare's defaults gave Music.
            Assert.Equal("Everyone|1,0,1|0,1,0", Row("Music")("Value2"))
        Finally
            Finish()
        End Try
    End Sub

    ' A new share once took idx = row count - 1: after a share was stopped, that is IPC$'s idx.
    <Fact>
    Public Sub AShareAddedAfterAStopEditsOnlyItsOwnRow()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            Item(vMain, "C$").Selected = True
            vMain.emenuShareStop.PerformClick()
            AddShare(vMain, "C:\Docs\Public")
            Item(vMain, "Public").Selected = True
            ' Only the new share's description is edited.
            EditProperties(vMain, Sub(p) p.txtP1Help.Text = "팀 문서")
            ' Moving to the next node and back before asserting means the list is shown anew for
            ' the share node, not just as the dialog left the edited item.
            vMain.tvLeft.SelectedNode = ShareNode(vMain).NextNode
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            ' IPC$ keeps its own description, while only Public's changed.
            Assert.Equal("원격 IPC", Item(vMain, "IPC$").SubItems(4).Text)
            Assert.Equal("팀 문서", Item(vMain, "Public").SubItems(4).Text)
        Finally
            Finish()
        End Try
    End Sub

    ' Administrative shares ("$") get a notice, and their properties hold no permission tabs.
    <Fact>
    Public Sub AnAdministrativeShareShowsANoticeAndOnlyTheGeneralTab()
        Dim vMain = Start()
        Try
            vMain.tvLeft.SelectedNode = ShareNode(vMain)
            Item(vMain, "ADMIN$").Selected = True
            ' Stays -1 until the timer finds the dialog, so the tab assert fails if the dialog
            ' never appeared.
            Dim vTabs As Integer = -1
            Dim vText = MsgAnswer(
                Sub()
                    ' emenuProp's click does not return while the modal properties dialog is open.
                    ' A timer polling every 50 ms, whose ticks run inside that modal loop, presses
                    ' its OK instead.
                    Dim vNext As New Timer With {.Interval = 50}
                    AddHandler vNext.Tick,
                        Sub()
                            ' Until a visible frmProp exists, the tick just returns and waits for
                            ' the next one.
                            Dim p = Application.OpenForms.OfType(Of Nt.frmProp)().FirstOrDefault(Function(f) f.Visible)
                            If p Is Nothing Then Exit Sub
                            ' Stopped before pressing OK, so no later tick runs on a closing
                            ' dialog.
                            vNext.Stop()
                            vTabs = p.tabMain.TabPages.Count
                            p.btnOk.PerformClick()
                        End Sub
                    vNext.Start()
                    vMain.emenuProp.PerformClick()
                    ' Disposed once the click has returned, by which time the dialog is closed.
                    vNext.Dispose()
                End Sub)
            Assert.Equal("이 항목은 관리 목적으로 공유 되었습니다. 공유 사용 권한 및 파일 보안을 설정할 수 없습니다.", vText)
            Assert.Equal(1, vTabs)
            ' Pressing OK on the administrative share leaves its description as it was.
            Assert.Equal("원격 관리", Row("ADMIN$")("Help"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim vMain = Start()
        ' Read after Start but before the click, so the asserted instance is the one the exit
        ' disposes.
        Dim vMdi = Nt.My.MyProject.Forms.mdiMain
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
