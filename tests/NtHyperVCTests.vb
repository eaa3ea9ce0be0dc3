Imports Hv = ntHyperVC

''' <summary>
''' Each test shows mdiMain through the My.Forms default instances and drives frmMain and its
''' dialogs by clicking. The Finally block disposes mdiMain, so the next test's Open gets a new
''' default instance rather than one left over from this test.
''' </summary>
Public Class NtHyperVCTests

    ''' <summary>
    ''' Shows the MDI parent first and lets pending messages run. It then returns the frmMain
    ''' default instance, so every test works on the form the running program itself uses.
    ''' </summary>
    Private Function Open() As Hv.frmMain
        Hv.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Hv.My.MyProject.Forms.frmMain
    End Function

    ' Goes through the wizard as a user does: the name, then Next to the summary, then Finish.
    Private Sub AddMachine(ByVal vMain As Hv.frmMain, ByVal vName As String, Optional ByVal vMemory As String = "512")
        ' The first Next leaves the start page and the second leaves the name page. vMemory goes
        ' into the memory page, whose default "512" later appears in the main list as "512MB".
        Modal(Sub() vMain.mnuActionNewCom.PerformClick(),
              Sub(f)
                  Dim vNew = DirectCast(f, Hv.frmNew)
                  vNew.btnNext.PerformClick()
                  vNew.txtStep2Name.Text = vName
                  vNew.btnNext.PerformClick()
                  vNew.txtStep3.Text = vMemory
                  ' The four Next clicks pass the pages after memory with their default values.
                  ' The full test takes the same route: two clicks to the disk page, two more to
                  ' the summary.
                  For vi = 1 To 4 : vNew.btnNext.PerformClick() : Next
                  vNew.btnOk.PerformClick()
              End Sub)
    End Sub

    ''' <summary>
    ''' Single throws when no item or more than one item has the name. A test that accidentally
    ''' added a duplicate therefore fails here instead of silently picking one.
    ''' </summary>
    Private Function Item(ByVal vMain As Hv.frmMain, ByVal vName As String) As ListViewItem
        Return vMain.lvLevel1.Items.Cast(Of ListViewItem)().Single(Function(i) i.Text = vName)
    End Function

    <Fact>
    Public Sub NewMachineWizardAddsAStoppedMachine()
        Dim vMain = Open()
        Try
            Modal(Sub() vMain.mnuActionNewCom.PerformClick(),
                  Sub(f)
                      Dim vNew = DirectCast(f, Hv.frmNew)
                      vNew.btnNext.PerformClick()
                      ' This checks that the name page is really laid out, visible and more than
                      ' 100 pixels high, not merely present.
                      Assert.True(vNew.panStep2.Visible AndAlso vNew.panStep2.Height > 100)
                      vNew.txtStep2Name.Text = "Web"
                      vNew.btnNext.PerformClick()
                      vNew.txtStep3.Text = "1024"
                      vNew.btnNext.PerformClick() : vNew.btnNext.PerformClick()
                      ' The disk name is derived from the machine name, so "Web" gives "Web.vhd".
                      Assert.Equal("Web.vhd", vNew.txtStep5AName.Text)
                      vNew.txtStep5ASize.Text = "40"
                      vNew.btnNext.PerformClick() : vNew.btnNext.PerformClick()
                      ' The summary's second row shows the memory as entered plus " MB": "1024"
                      ' becomes "1024 MB". The main list writes it without the space, as in
                      ' "512MB".
                      Assert.Equal("1024 MB", vNew.lvStep7.Items(1).SubItems(1).Text)
                      vNew.btnOk.PerformClick()
                  End Sub)
            Assert.Equal(1, vMain.lvLevel1.Items.Count)
            ' A machine added by the wizard is listed in the off state ("꺼짐") until it is started.
            Assert.Equal("꺼짐", Item(vMain, "Web").SubItems(1).Text)
            ' A click on 요약 from the name page goes through the pages between, as Next does.
            Modal(Sub() vMain.mnuActionNewCom.PerformClick(),
                  Sub(f)
                      Dim vNew = DirectCast(f, Hv.frmNew)
                      vNew.btnNext.PerformClick()
                      vNew.txtStep2Name.Text = "Db"
                      ' Row 6 of the left grid jumps from the name page straight to the summary.
                      ' The disk name still comes out as "Db.vhd", so the skipped pages were
                      ' filled in on the way.
                      Raise(vNew.dgLeft, "CellContentClick", New DataGridViewCellEventArgs(0, 6))
                      Assert.Equal("Db.vhd", vNew.txtStep5AName.Text)
                      vNew.btnOk.PerformClick()
                  End Sub)
            Assert.Equal(2, vMain.lvLevel1.Items.Count)
        Finally
            Hv.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub StartTurnOffAndDeleteAMachine()
        Dim vMain = Open()
        Try
            AddMachine(vMain, "Web")
            Dim vItem = Item(vMain, "Web")
            vItem.Selected = True
            vMain.dmenuStart.PerformClick()
            ' Waiting 2500 ms lets the running machine's display update. The uptime then reads 1
            ' to 3 seconds and the CPU column 50% to 54%.
            Pump(2500)
            Assert.Equal("실행 중", vItem.SubItems(1).Text)
            Assert.Matches("^5[0-4]%$", vItem.SubItems(2).Text)
            Assert.Equal("512MB", vItem.SubItems(3).Text)
            Assert.Matches("^00:00:0[1-3]$", vItem.SubItems(6).Text)

            ' Turning off goes through the frmOffMsg confirmation. Only its OK changes the state
            ' and clears the uptime column.
            Modal(Sub() vMain.emenuOff.PerformClick(), Sub(f) DirectCast(f, Hv.frmOffMsg).btnOk.PerformClick())
            Assert.Equal("꺼짐", vItem.SubItems(1).Text)
            Assert.Equal("", vItem.SubItems(6).Text)

            ' Delete is clicked without Modal, so no dialog is answered. A stopped machine is
            ' removed at once and the count drops to 0.
            vMain.dmenuDel.PerformClick()
            Assert.Equal(0, vMain.lvLevel1.Items.Count)
        Finally
            Hv.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub SettingsAreSavedOnOkAndShownAgain()
        Dim vMain = Open()
        Try
            Modal(Sub() vMain.mnuActionSet.PerformClick(),
                  Sub(f)
                      Dim vProp = DirectCast(f, Hv.frmProp)
                      Assert.True(vProp.panP1.Visible AndAlso vProp.panP1.Height > 100)
                      Assert.Equal("C:\Users\Public\Documents\Hyper-V\Virtual Hard Disks", vProp.txtP1.Text)
                      Assert.True(vProp.chkP3.Checked)
                      vProp.chkP3.Checked = False
                      vProp.comP5.SelectedIndex = 2
                      vProp.btnOk.PerformClick()
                  End Sub)
            Modal(Sub() vMain.mnuActionSet.PerformClick(),
                  Sub(f)
                      Dim vProp = DirectCast(f, Hv.frmProp)
                      Assert.False(vProp.chkP3.Checked)
                      Assert.Equal("Ctrl+Alt+스페이스바", vProp.comP5.Text)
                      Assert.Equal("NUMA 스패닝 없음", vProp.lvLeft.Items(5).Text)
                      vProp.btnCancel.PerformClick()
                  End Sub)
        Finally
            Hv.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        ' vMdi is taken before Open because a disposed default instance would be replaced on the
        ' next My.Forms access. IsDisposed has to be read on the original object.
        Dim vMdi = Hv.My.MyProject.Forms.mdiMain
        Dim vMain = Open()
        vMain.mnuFileClose.PerformClick()
        ' There is no Finally here because the menu itself ends the program. The 1500 ms pump
        ' gives the close time to finish.
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

    <Fact>
    Public Sub WizardRefusesOutOfRangeValuesAndADuplicateDisk()
        Dim vMain = Open()
        Try
            AddMachine(vMain, "Web")
            Modal(Sub() vMain.mnuActionNewCom.PerformClick(),
                  Sub(f)
                      Dim vNew = DirectCast(f, Hv.frmNew)
                      vNew.btnNext.PerformClick()
                      vNew.txtStep2Name.Text = "Web"
                      vNew.btnNext.PerformClick()
                      ' "7" is refused, and so is "99999999999", which is beyond the Integer
                      ' range. The memory page stays visible for both, and "65535" is accepted.
                      vNew.txtStep3.Text = "7"
                      vNew.btnNext.PerformClick()
                      Assert.True(vNew.panStep3.Visible)
                      vNew.txtStep3.Text = "99999999999"
                      vNew.btnNext.PerformClick()
                      Assert.True(vNew.panStep3.Visible)
                      vNew.txtStep3.Text = "65535"
                      vNew.btnNext.PerformClick() : vNew.btnNext.PerformClick()
                      ' Disk size 2041 keeps the disk page open, while 2040 is accepted.
                      vNew.txtStep5ASize.Text = "2041"
                      vNew.btnNext.PerformClick()
                      Assert.True(vNew.panStep5.Visible)
                      vNew.txtStep5ASize.Text = "2040"
                      ' Finishing with the name "Web", whose "Web.vhd" already exists, shows the
                      ' server error and leaves the wizard open. Cancel then closes it, so the
                      ' count stays 1.
                      Assert.Equal("새 가상 컴퓨터에서 하드 디스크를 구성하는 동안 서버에서 오류가 발생했습니다.",
                                   MsgAnswer(Sub() vNew.btnOk.PerformClick()))
                      Assert.True(vNew.Visible)
                      vNew.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal(1, vMain.lvLevel1.Items.Count)
        Finally
            Hv.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub AMachineAddedAfterADeleteStartsItselfNotAnother()
        Dim vMain = Open()
        Try
            AddMachine(vMain, "A")
            AddMachine(vMain, "B")
            Item(vMain, "A").Selected = True
            vMain.dmenuDel.PerformClick()
            AddMachine(vMain, "C", "1024")

            Item(vMain, "C").Selected = True
            vMain.dmenuStart.PerformClick()
            Assert.Equal("1024MB", Item(vMain, "C").SubItems(3).Text)
        Finally
            Hv.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ARunningMachineStaysUntilTurnOffIsConfirmed()
        Dim vMain = Open()
        Try
            AddMachine(vMain, "Web")
            Dim vItem = Item(vMain, "Web")
            vItem.Selected = True
            vMain.dmenuStart.PerformClick()
            vMain.dmenuDel.PerformClick()
            Modal(Sub() vMain.emenuOff.PerformClick(), Sub(f) DirectCast(f, Hv.frmOffMsg).btnCancel.PerformClick())
            Assert.Equal(1, vMain.lvLevel1.Items.Count)
            Assert.Equal("실행 중", vItem.SubItems(1).Text)
        Finally
            Hv.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
