Imports Sys = pcSysInfoC

Public Class PcSysInfoCTests

    ''' <summary>
    ''' S separates the sections of the text the dialogs save into frmMain's button Tags.
    ''' </summary>
    Private Shared ReadOnly S As String = Chr(17)

    ' Starts as the program does: mdiMain shows frmMain.
    Private Function Start() As Sys.frmMain
        Sys.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Sys.My.MyProject.Forms.frmMain
    End Function

    ' Closes the program and drops the dialogs' default instances, which keep their state otherwise.
    Private Sub Finish()
        With Sys.My.MyProject.Forms
            .mdiMain.Dispose()
            ' Setting a My.Forms default instance to Nothing disposes it, so the next access makes
            ' a fresh dialog with its first values.
            .frmP3PerForm = Nothing
            .frmP3PerFormMem = Nothing
            .frmP3ProFile = Nothing
            .frmP3Restart = Nothing
        End With
    End Sub

    ' Clicks a button of frmMain that opens a dialog; answer must close it.
    Private Sub Open(Of T As Form)(ByVal vButton As Button, ByVal answer As Action(Of T))
        ' The dialog is cast to the expected form type before it is answered, so a different
        ' dialog makes the cast throw.
        Modal(Sub() vButton.PerformClick(), Sub(f) answer(DirectCast(f, T)))
    End Sub

    ' Opens 성능 옵션 > 고급 > 변경 (가상 메모리); answer must close it.
    Private Sub Memory(ByVal p As Sys.frmP3PerForm, ByVal answer As Action(Of Sys.frmP3PerFormMem))
        ' The 변경 button sits on tabP2, so that tab is shown before the click, as a user would
        ' reach it.
        p.tabMain.SelectedTab = p.tabP2
        Modal(Sub() p.btnP2SizeChange.PerformClick(), Sub(f) answer(DirectCast(f, Sys.frmP3PerFormMem)))
    End Sub

    ' Picks a drive row as a click does, then sets its size with 설정.
    Private Sub SetDrive(ByVal m As Sys.frmP3PerFormMem, ByVal row As Integer, ByVal rdo As RadioButton, Optional ByVal vMin As String = "", Optional ByVal vMax As String = "")
        ' Setting CurrentCell and then selecting only this row acts like a click; ClearSelection
        ' makes sure only the chosen drive row is selected.
        m.dgMem.CurrentCell = m.dgMem.Rows(row).Cells(0)
        m.dgMem.ClearSelection()
        m.dgMem.Rows(row).Selected = True
        ' The radio button picks the size kind. The tests show rdoA as a custom min and max, rdoB
        ' as 시스템에서 관리 and rdoC as 없음.
        rdo.Checked = True
        m.txtBSize1.Text = vMin
        m.txtBSize2.Text = vMax
        ' 설정 applies the choice to the selected row; a bad custom size raises a message that the
        ' caller must answer.
        m.btnSet.PerformClick()
    End Sub

    Private Function Drives(ByVal m As Sys.frmP3PerFormMem) As String()
        ' Each row's colMem cell holds that drive's setting text.
        Return m.dgMem.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("colMem").Value)).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheAdvancedTabInsideMdiMain()
        Try
            Dim vMain = Start()
            Assert.Same(Sys.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            Assert.True(vMain.Visible)
            Assert.Equal("시스템 속성", vMain.Text)
            ' The program opens on the 고급 tab.
            Assert.Equal("고급", vMain.tabMain.SelectedTab.Text)
        Finally
            Finish()
        End Try
    End Sub

    ' Job 1: presets, custom effects, processor scheduling and DEP are saved by 확인, shown on reopen, kept by 취소.
    <Fact>
    Public Sub PerformanceOptionsAreSavedAndShownOnReopen()
        Try
            Dim vMain = Start()
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  ' After rdoP1C and a selection of item 3, only
                                                                  ' effect 3 is ticked, and the reopen below shows
                                                                  ' that as rdoP1D checked.
                                                                  p.rdoP1C.Checked = True
                                                                  p.chkListP1.SelectedIndex = 3
                                                                  p.rdoP2A2.Checked = True
                                                                  p.rdoP3B.Checked = True
                                                                  p.btnOk.PerformClick()
                                                              End Sub)
            ' The Tag has the section 성능, then one 0 or 1 flag for each of the 18 effects (only
            ' index 3 is 1 here), then 0|2048MB, then 0, all separated by S.
            Assert.Equal("성능" & S & "0|0|0|1" & String.Concat(Enumerable.Repeat("|0", 14)) & S & "0|2048MB" & S & "0", vMain.btnP3SetPerForm.Tag)
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  p.rdoP1B.Checked = True
                                                                  p.rdoP2A1.Checked = True
                                                                  p.rdoP3A.Checked = True
                                                                  ' 취소 must drop these choices, so the next open still
                                                                  ' shows what 확인 saved.
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            Dim vShown As New List(Of Object)
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  vShown.AddRange({p.rdoP1D.Checked, p.chkListP1.CheckedIndices.Cast(Of Integer)().Single(), p.rdoP2A2.Checked, p.rdoP3B.Checked})
                                                                  ' rdoP1B ticks all 18 effects, which the last open
                                                                  ' counts.
                                                                  p.rdoP1B.Checked = True
                                                                  p.btnOk.PerformClick()
                                                              End Sub)
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  vShown.AddRange({p.rdoP1B.Checked, p.chkListP1.CheckedItems.Count})
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            Assert.Equal(New Object() {True, 3, True, True, True, 18}, vShown)
        Finally
            Finish()
        End Try
    End Sub

    ' Job 2: a custom size and a system-managed size per drive; 확인 warns, and the sizes come back on reopen.
    <Fact>
    Public Sub VirtualMemorySizesAreSavedAndShownOnReopen()
        Try
            Dim vMain = Start()
            Dim vSaid As String = ""
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  Memory(p, Sub(m)
                                                                                ' Unticking chkA turns off automatic management, so
                                                                                ' each drive can be set by hand; groupB is enabled
                                                                                ' only while chkA is off, as the reopen checks.
                                                                                m.chkA.Checked = False
                                                                                SetDrive(m, 0, m.rdoA, "1024", "4096")
                                                                                SetDrive(m, 1, m.rdoB)
                                                                                ' The total for these settings is 3072 MB, and
                                                                                ' lblP2Size shows the same figure after reopening.
                                                                                Assert.Equal("3072 MB", m.lblCSize3.Text)
                                                                                ' 확인 on the memory dialog warns that a restart is
                                                                                ' needed; the text is kept and checked after all the
                                                                                ' dialogs close.
                                                                                vSaid = MsgAnswer(Sub() m.btnOk.PerformClick())
                                                                            End Sub)
                                                                  p.btnOk.PerformClick()
                                                              End Sub)
            Assert.Equal("변경한 내용을 적용하려면 컴퓨터를 다시 시작해야 합니다.", vSaid)
            Dim vShown As New List(Of Object)
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  vShown.Add(p.lblP2Size.Text)
                                                                  Memory(p, Sub(m)
                                                                                vShown.AddRange({m.chkA.Checked, m.groupB.Enabled})
                                                                                vShown.AddRange(Drives(m))
                                                                                m.btnCancel.PerformClick()
                                                                            End Sub)
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            ' The reopen shows 3072 MB, automatic still off with groupB enabled, and the rows 1024
            ' - 4096 and 시스템에서 관리.
            Assert.Equal(New Object() {"3072 MB", False, True, "1024 - 4096", "시스템에서 관리"}, vShown)
        Finally
            Finish()
        End Try
    End Sub

    ' Job 3: a user profile is deleted after a Yes; the default profile is locked.
    <Fact>
    Public Sub DeletingAUserProfileIsSavedAndTheDefaultIsLocked()
        Try
            Dim vMain = Start()
            Dim vLocked As Boolean
            Dim vSaid As String = ""
            Open(Of Sys.frmP3ProFile)(vMain.btnP3SetProfile, Sub(p)
                                                                  ' On open, the 기본 프로필 row is selected, and btnDel
                                                                  ' and btnChange are disabled for it.
                                                                  vLocked = p.lvProFile.SelectedItems(0).Text = "기본 프로필" AndAlso Not p.btnDel.Enabled AndAlso Not p.btnChange.Enabled
                                                                  p.lvProFile.SelectedItems.Clear()
                                                                  ' Row 1 is the other profile, the one the delete
                                                                  ' question names.
                                                                  p.lvProFile.Items(1).Selected = True
                                                                  vSaid = MsgAnswer(Sub() p.btnDel.PerformClick(), DialogResult.Yes)
                                                                  p.btnOk.PerformClick()
                                                              End Sub)
            Assert.True(vLocked)
            Assert.Equal("다음 사용자에 대한 프로필을 삭제하시겠습니까? 사용자:" & vbCrLf & "Classic .NET AppPool", vSaid)
            ' The saved Tag keeps only the remaining profile: name, size, two location columns and
            ' a date, separated by |.
            Assert.Equal("사용자 프로필" & S & "기본 프로필|1.50MB|로컬|로컬|2014-08-01", vMain.btnP3SetProfile.Tag)
            Dim vCount As Integer
            Open(Of Sys.frmP3ProFile)(vMain.btnP3SetProfile, Sub(p)
                                                                  vCount = p.lvProFile.Items.Count
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            ' Reopening lists one profile, read back from the saved Tag.
            Assert.Equal(1, vCount)
        Finally
            Finish()
        End Try
    End Sub

    ' Job 4: default system, timeouts and dump settings are saved by 확인 and shown on reopen after a 취소.
    <Fact>
    Public Sub StartupAndRecoveryAreSavedAndShownOnReopen()
        Try
            Dim vMain = Start()
            Open(Of Sys.frmP3Restart)(vMain.btnP3SetReStart, Sub(r)
                                                                  r.comOS.SelectedIndex = 1
                                                                  r.txtA1.Text = "10"
                                                                  r.chkA2.Checked = True
                                                                  ' The surrounding spaces are trimmed, so " 5 " is
                                                                  ' saved as 5 and shown as 5 on reopen.
                                                                  r.txtA2.Text = " 5 "
                                                                  r.chkB2.Checked = False
                                                                  r.comDump.SelectedIndex = 1
                                                                  r.chkDump.Checked = False
                                                                  r.btnOk.PerformClick()
                                                              End Sub)
            ' The Tag has the section title, then the OS list, then the settings joined by |,
            ' which include the timeouts 10 and 5 and the dump path.
            Assert.Equal("시작 및 복구" & S & "Windows 7|Windows Server 2008" & S & "1|1|10|1|5|1|0|1|%SystemRoot%\MEMORY.DMP|0", vMain.btnP3SetReStart.Tag)
            Open(Of Sys.frmP3Restart)(vMain.btnP3SetReStart, Sub(r)
                                                                  r.comOS.SelectedIndex = 0
                                                                  r.chkA2.Checked = False
                                                                  r.comDump.SelectedIndex = 3
                                                                  ' 취소 drops these changes, so the next open shows
                                                                  ' what 확인 saved.
                                                                  r.btnCancel.PerformClick()
                                                              End Sub)
            Dim vShown As New List(Of Object)
            Open(Of Sys.frmP3Restart)(vMain.btnP3SetReStart, Sub(r)
                                                                  vShown.AddRange({r.comOS.Text, r.txtA1.Text, r.chkA2.Checked, r.txtA2.Enabled, r.txtA2.Text, r.chkB2.Checked, r.comDump.SelectedIndex, r.chkDump.Checked})
                                                                  r.btnCancel.PerformClick()
                                                              End Sub)
            Assert.Equal(New Object() {"Windows Server 2008", "10", True, True, "5", False, 1, False}, vShown)
        Finally
            Finish()
        End Try
    End Sub

    ' Job 5.
    <Fact>
    Public Sub OkAndCancelEndTheProgram()
        Try
            For Each vOk As Boolean In {True, False}
                Dim vMain = Start()
                Dim vMdi = vMain.MdiParent
                ' Both 확인 and 취소 close frmMain and take mdiMain down with it.
                If vOk Then vMain.btnOk.PerformClick() Else vMain.btnCancel.PerformClick()
                Pump(1500)
                Assert.True(vMain.IsDisposed)
                Assert.True(vMdi.IsDisposed)
            Next
        Finally
            Finish()
        End Try
    End Sub

    ' A custom size needs 0 < min <= max <= 16777216; 없음 drops the drive; automatic saves no rows and reopens with the defaults.
    <Fact>
    Public Sub VirtualMemoryRefusesBadSizesAndSavesNoneAndAutomatic()
        Try
            Dim vMain = Start()
            Dim vSaid As New List(Of String)
            Dim vShown As New List(Of Object)
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  Memory(p, Sub(m)
                                                                                m.chkA.Checked = False
                                                                                ' Each pair breaks one rule: min above max, min 0,
                                                                                ' no min, and max over 16777216. Each is refused
                                                                                ' with a message, and the row keeps its earlier
                                                                                ' text.
                                                                                For Each vBad In {({"4096", "1024"}), ({"0", "100"}), ({"", "100"}), ({"1", "16777217"})}
                                                                                    vSaid.Add(MsgAnswer(Sub() SetDrive(m, 0, m.rdoA, vBad(0), vBad(1))))
                                                                                Next
                                                                                ' The refused sizes leave the rows as they were:
                                                                                ' drive 0 shows 시스템에서 관리 and drive 1 shows 없음.
                                                                                vShown.AddRange(Drives(m))
                                                                                ' rdoC sets drive 0 to 없음, so no drive has a size
                                                                                ' and lblCSize3 reads 0 MB.
                                                                                SetDrive(m, 0, m.rdoC)
                                                                                vShown.AddRange(Drives(m))
                                                                                vShown.Add(m.lblCSize3.Text)
                                                                                ' Ticking chkA again turns automatic management back
                                                                                ' on before saving.
                                                                                m.chkA.Checked = True
                                                                                MsgAnswer(Sub() m.btnOk.PerformClick())
                                                                            End Sub)
                                                                  p.btnOk.PerformClick()
                                                              End Sub)
            Assert.Equal(4, vSaid.Where(Function(t) t.StartsWith("최대 페이지 파일 크기로 초기 페이지 파일 크기보다 크거나 같고")).Count())
            ' With automatic on, the saved memory section ends with 1|0 MB|1| and holds no drive
            ' rows.
            Assert.EndsWith(S & "1|0 MB|1|" & S & "1", CStr(vMain.btnP3SetPerForm.Tag))
            Open(Of Sys.frmP3PerForm)(vMain.btnP3SetPerForm, Sub(p)
                                                                  Memory(p, Sub(m)
                                                                                vShown.AddRange({m.chkA.Checked, m.groupB.Enabled})
                                                                                vShown.AddRange(Drives(m))
                                                                                m.btnCancel.PerformClick()
                                                                            End Sub)
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            ' The reopen shows automatic on, groupB disabled, and the drives back at their first
            ' values.
            Assert.Equal(New Object() {"시스템에서 관리", "없음", "없음", "없음", "0 MB", True, False, "시스템에서 관리", "없음"}, vShown)
        Finally
            Finish()
        End Try
    End Sub

    ' 아니요 keeps the profile; 취소 after a deletion leaves the saved list as it was.
    <Fact>
    Public Sub ProfileDeletionAnsweredNoOrCancelledKeepsTheProfile()
        Try
            Dim vMain = Start()
            Dim vBefore As Object = vMain.btnP3SetProfile.Tag
            Dim vCounts As New List(Of Integer)
            Open(Of Sys.frmP3ProFile)(vMain.btnP3SetProfile, Sub(p)
                                                                  p.lvProFile.SelectedItems.Clear()
                                                                  p.lvProFile.Items(1).Selected = True
                                                                  ' 아니요 leaves both rows; 예 then removes one, but only
                                                                  ' from the dialog's list until 확인.
                                                                  MsgAnswer(Sub() p.btnDel.PerformClick(), DialogResult.No)
                                                                  vCounts.Add(p.lvProFile.Items.Count)
                                                                  MsgAnswer(Sub() p.btnDel.PerformClick(), DialogResult.Yes)
                                                                  vCounts.Add(p.lvProFile.Items.Count)
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            ' After 취소 the Tag is the very same object as before, so nothing was saved.
            Assert.Same(vBefore, vMain.btnP3SetProfile.Tag)
            Open(Of Sys.frmP3ProFile)(vMain.btnP3SetProfile, Sub(p)
                                                                  vCounts.Add(p.lvProFile.Items.Count)
                                                                  p.btnCancel.PerformClick()
                                                              End Sub)
            ' The counts are 2 after 아니요, 1 after 예, and 2 again on reopen.
            Assert.Equal({2, 1, 2}, vCounts)
        Finally
            Finish()
        End Try
    End Sub

End Class
