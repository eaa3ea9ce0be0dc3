Imports Dk = pcDiskmgrC

Public Class PcDiskmgrCTests

    ' Starts as the program does: mdiMain shows frmMain, which makes its volumes and disks.
    Private Function Start() As Dk.frmMain
        Dk.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Dk.My.MyProject.Forms.frmMain
    End Function

    ' Disposes the dialogs that own message boxes too: under Mono a message box's finalizer
    ' otherwise lays out its owner after the owner's font is gone, and the run crashes at its end.
    Private Sub Finish()
        With Dk.My.MyProject.Forms
            .frmDiskmgrDrive = Nothing
            .frmDiskmgrDriveID = Nothing
            .frmDiskmgrFormat = Nothing
            .frmDiskmgrFileOption = Nothing
            .mdiMain.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Cells are read by column name, so the asserts do not depend on column order.
    ''' </summary>
    Private Function Cell(ByVal dg As DataGridView, ByVal row As Integer, ByVal col As String) As String
        Return CStr(dg.Rows(row).Cells(col).Value)
    End Function

    ' Clicks a row, as a user picks a volume or a disk.
    Private Sub Pick(ByVal dg As DataGridView, ByVal row As Integer)
        ' Setting CurrentCell moves the row selection as a click would. The short pump lets
        ' selection handling finish before a menu item reads it.
        dg.CurrentCell = dg.Rows(row).Cells(0)
        Pump(20)
    End Sub

    Private Function Letters(ByVal c As ComboBox) As String
        ' Joins the combo box's items with no separator, so letter items read as one string such
        ' as ABEF.
        Return String.Join("", c.Items.Cast(Of Object)())
    End Function

    ' 동작 > 드라이브 문자 및 경로 변경 on the picked volume; answer drives the dialog.
    Private Sub DriveDialog(ByVal f As Dk.frmMain, ByVal answer As Action(Of Dk.frmDiskmgrDrive))
        Modal(Sub() f.mnuActionDrive.PerformClick(), Sub(d) answer(CType(d, Dk.frmDiskmgrDrive)))
    End Sub

    <Fact>
    Public Sub RescanShowsItsNoticeWhichClosesItself()
        Try
            Dim f = Start()
            Assert.Same(Dk.My.MyProject.Forms.mdiMain, f.MdiParent)
            Assert.Equal("디스크 관리", f.Text)
            ' Taken before the click, so the elapsed time covers the whole time the notice was
            ' open.
            Dim vStart = Now
            Dim d = Modal(Sub() f.mnuActionDiskCheck.PerformClick(), Sub(x) Assert.Equal("디스크 다시 검사", x.Text))
            Assert.IsType(Of Dk.frmDiskmgrDiskCheck)(d)
            ' The notice is no longer visible when Modal returns, although the test never closed
            ' it.
            Assert.False(d.Visible)
            ' Between 0.9 and 5 seconds passed, so the notice stayed open about a second before
            ' closing itself.
            Assert.InRange((Now - vStart).TotalSeconds, 0.9, 5)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub InitialisingTheNewDiskBringsItOnline()
        Try
            Dim f = Start()
            ' Row 1 of the disk grid is 디스크 1, the only disk the dialog offers.
            Pick(f.dgDisk, 1)
            Modal(Sub() f.mnuActionDiskFirstSet.PerformClick(),
                  Sub(d)
                      Dim i = CType(d, Dk.frmDiskmgrDiskFirstSet)
                      Assert.Equal({"디스크 1"}, i.chkDisk.Items.Cast(Of String)().ToArray())
                      i.btnOk.PerformClick()
                  End Sub)
            ' After OK, the disk shows 기본 and 온라인 instead of 초기화 안 됨.
            Assert.Equal("기본", Cell(f.dgDisk, 1, "colDType"))
            Assert.Equal("온라인", Cell(f.dgDisk, 1, "colDState"))
        Finally
            Finish()
        End Try
    End Sub

    ' 시스템 예약 has no letter: add one, change it, remove it. C, D and the volume's own letter are not offered.
    <Fact>
    Public Sub DriveLetterIsAddedChangedAndRemoved()
        Try
            Dim f = Start()
            ' Row 0 is 시스템 예약, which has no letter.
            Pick(f.dgVolum, 0)
            DriveDialog(f, Sub(d)
                               ' With no letter assigned yet, the edit button is off.
                               Assert.False(d.btnEdit.Enabled)
                               Modal(Sub() d.btnAdd.PerformClick(),
                                     Sub(a)
                                         Dim vAdd = CType(a, Dk.frmDiskmgrDriveAdd)
                                         ' C and D are in use, so the list starts with A, B, E, F,
                                         ' and E is preselected.
                                         Assert.StartsWith("ABEF", Letters(vAdd.comDrive))
                                         Assert.Equal("E", vAdd.comDrive.Text)
                                         vAdd.btnOk.PerformClick()
                                     End Sub)
                           End Sub)
            ' The new letter shows as (E:) in the volume's row.
            Assert.Equal("(E:)", Cell(f.dgVolum, 0, "colDriveID"))
            DriveDialog(f, Sub(d)
                               d.lstDrive.SelectedIndex = 0
                               Modal(Sub() d.btnEdit.PerformClick(),
                                     Sub(e)
                                         Dim vId = CType(e, Dk.frmDiskmgrDriveID)
                                         ' E is now the volume's own letter, so C, D and E are
                                         ' left out: A, B, F, G.
                                         Assert.StartsWith("ABFG", Letters(vId.comDrive))
                                         ' The items are Char values, so the selection uses the
                                         ' character G, not a string.
                                         vId.comDrive.SelectedItem = "G"c
                                         ' Changing the letter asks for confirmation, and Yes
                                         ' applies it.
                                         MsgAnswer(Sub() vId.btnOk.PerformClick(), DialogResult.Yes)
                                     End Sub)
                           End Sub)
            Assert.Equal("(G:)", Cell(f.dgVolum, 0, "colDriveID"))
            DriveDialog(f, Sub(d)
                               d.lstDrive.SelectedIndex = 0
                               ' Removing the letter asks too, and Yes clears the cell to an empty
                               ' string.
                               MsgAnswer(Sub() d.btnDel.PerformClick(), DialogResult.Yes)
                           End Sub)
            Assert.Equal("", Cell(f.dgVolum, 0, "colDriveID"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FormatSetsTheLabelAndFileSystem()
        Try
            Dim f = Start()
            ' Row 2 is the D: volume.
            Pick(f.dgVolum, 2)
            Modal(Sub() f.mnuActionFormat.PerformClick(),
                  Sub(d)
                      Dim vFmt = CType(d, Dk.frmDiskmgrFormat)
                      vFmt.txtVolume.Text = "DATA"
                      ' OK brings up a warning, which the OK answer accepts.
                      vFmt.comFAT.SelectedItem = "exFAT"
                      MsgAnswer(Sub() vFmt.btnOk.PerformClick(), DialogResult.OK)
                  End Sub)
            Assert.Equal("DATA", Cell(f.dgVolum, 2, "colVolum"))
            Assert.Equal("exFAT", Cell(f.dgVolum, 2, "colFat"))
            ' Formatting keeps the drive letter.
            Assert.Equal("(D:)", Cell(f.dgVolum, 2, "colDriveID"))
        Finally
            Finish()
        End Try
    End Sub

    ' A made VHD is a new disk; attaching one then adds another of the size made.
    <Fact>
    Public Sub MakingAndAttachingAVhdAddDisks()
        Try
            Dim f = Start()
            Modal(Sub() f.mnuActionVHDmake.PerformClick(),
                  Sub(d)
                      Dim m = CType(d, Dk.frmDiskmgrVHDmake)
                      m.txtDir.Text = "C:\vhd\disk2.vhd"
                      ' 2 with GB gives a 2 GB disk, the size both new rows show.
                      m.txtSize.Text = "2"
                      m.comSize.SelectedItem = "GB"
                      m.btnOk.PerformClick()
                  End Sub)
            Modal(Sub() f.mnuActionVHDcnn.PerformClick(),
                  Sub(d)
                      Dim c = CType(d, Dk.frmDiskmgrVHDcnn)
                      ' Typing and then clearing the path leaves OK disabled, so the enable check
                      ' follows every change, not just the first.
                      c.txtDir.Text = "C:\vhd\disk2.vhd" : c.txtDir.Text = ""
                      Assert.False(c.btnOk.Enabled)
                      ' The path is the one just made, so attaching is allowed.
                      c.txtDir.Text = "C:\vhd\disk2.vhd"
                      c.btnOk.PerformClick()
                  End Sub)
            ' The two starting disks plus the made and the attached ones give 4, in rows 2 and 3.
            Assert.Equal(4, f.dgDisk.Rows.Count)
            For i = 2 To 3
                Assert.Equal("디스크 " & i, Cell(f.dgDisk, i, "colDDisk"))
                Assert.Equal("2 GB", Cell(f.dgDisk, i, "colDSize"))
                Assert.Equal("초기화 안 됨", Cell(f.dgDisk, i, "colDState"))
            Next
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub OptionDeletesTheConsoleFilesOnlyOnYes()
        Try
            Dim f = Start()
            Modal(Sub() f.mnuFileOption.PerformClick(),
                  Sub(d)
                      Dim o = CType(d, Dk.frmDiskmgrFileOption)
                      ' 227.12KB is the starting size of the console files.
                      Assert.Equal("227.12KB", o.lblKB.Text)
                      MsgAnswer(Sub() o.btnDel.PerformClick(), DialogResult.No)
                      Assert.Equal("227.12KB", o.lblKB.Text)
                      ' Only Yes deletes: the size becomes 0바이트 and the delete button turns off.
                      MsgAnswer(Sub() o.btnDel.PerformClick(), DialogResult.Yes)
                      Assert.Equal("0바이트", o.lblKB.Text)
                      Assert.False(o.btnDel.Enabled)
                      o.btnOk.PerformClick()
                  End Sub)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Try
            Dim f = Start()
            ' Kept before the click so the same parent can be checked after both forms are
            ' disposed.
            Dim vMdi = f.MdiParent
            f.mnuFileClose.PerformClick()
            Pump(1500)
            ' The exit disposes both the child and the MDI parent.
            Assert.True(f.IsDisposed)
            Assert.True(vMdi.IsDisposed)
        Finally
            Finish()
        End Try
    End Sub

    ' VHD OK needs a path and a size of 0.01 or more; attaching needs the size a made VHD left.
    <Fact>
    Public Sub VhdOkNeedsAPathAndASize()
        Try
            Dim f = Start()
            Modal(Sub() f.mnuActionVHDcnn.PerformClick(),
                  Sub(d)
                      Dim c = CType(d, Dk.frmDiskmgrVHDcnn)
                      ' old.vhd was not made in this run, so attaching it leaves OK disabled.
                      c.txtDir.Text = "C:\vhd\old.vhd"
                      Assert.False(c.btnOk.Enabled)
                      c.btnCancel.PerformClick()
                  End Sub)
            Modal(Sub() f.mnuActionVHDmake.PerformClick(),
                  Sub(d)
                      Dim m = CType(d, Dk.frmDiskmgrVHDmake)
                      m.txtSize.Text = "2"
                      ' A size alone is not enough; OK also needs a path.
                      Assert.False(m.btnOk.Enabled)
                      m.txtDir.Text = "C:\vhd\disk2.vhd"
                      Assert.True(m.btnOk.Enabled)
                      ' Non-numeric text and 0.001, which is below 0.01, both disable OK.
                      For Each vSize In {"abc", "0.001"}
                          m.txtSize.Text = vSize
                          Assert.False(m.btnOk.Enabled)
                      Next
                      m.btnCancel.PerformClick()
                  End Sub)
            ' Both dialogs were cancelled, so only the two starting disks remain.
            Assert.Equal(2, f.dgDisk.Rows.Count)
        Finally
            Finish()
        End Try
    End Sub

    ' Answering No (letter) or Cancel (format) at the warning, unticking the disk or selecting none changes nothing.
    <Fact>
    Public Sub RefusedWarningsAndAnUntickedDiskChangeNothing()
        Try
            Dim f = Start()
            ' Row 1 is the C: volume.
            Pick(f.dgVolum, 1)
            DriveDialog(f, Sub(d)
                               d.lstDrive.SelectedIndex = 0
                               ' No at the removal warning keeps the letter and keeps the dialog
                               ' open.
                               MsgAnswer(Sub() d.btnDel.PerformClick(), DialogResult.No)
                               Modal(Sub() d.btnEdit.PerformClick(),
                                     Sub(e)
                                         Dim vId = CType(e, Dk.frmDiskmgrDriveID)
                                         MsgAnswer(Sub() vId.btnOk.PerformClick(), DialogResult.No)
                                         ' No at the change warning keeps frmDiskmgrDriveID open.
                                         Assert.True(vId.Visible)
                                         vId.btnCancel.PerformClick()
                                     End Sub)
                               Assert.True(d.Visible)
                               d.btnCancel.PerformClick()
                           End Sub)
            Assert.Equal("(C:)", Cell(f.dgVolum, 1, "colDriveID"))
            Modal(Sub() f.mnuActionFormat.PerformClick(),
                  Sub(d)
                      Dim vFmt = CType(d, Dk.frmDiskmgrFormat)
                      vFmt.txtVolume.Text = "X"
                      ' Cancel at the format warning keeps the dialog open and the label
                      ' unchanged.
                      MsgAnswer(Sub() vFmt.btnOk.PerformClick(), DialogResult.Cancel)
                      Assert.True(vFmt.Visible)
                      vFmt.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal("로컬 디스크", Cell(f.dgVolum, 1, "colVolum"))
            Pick(f.dgDisk, 1)
            Modal(Sub() f.mnuActionDiskFirstSet.PerformClick(),
                  Sub(d)
                      Dim i = CType(d, Dk.frmDiskmgrDiskFirstSet)
                      ' With the only disk unticked, OK does nothing and the dialog stays open.
                      i.chkDisk.SetItemChecked(0, False)
                      i.btnOk.PerformClick()
                      Assert.True(i.Visible)
                      i.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal("초기화 안 됨", Cell(f.dgDisk, 1, "colDState"))
            ' With no disk selected the dialog cancels itself.
            f.dgDisk.ClearSelection()
            f.mnuActionDiskFirstSet.PerformClick()
            Assert.Equal("초기화 안 됨", Cell(f.dgDisk, 1, "colDState"))
        Finally
            Finish()
        End Try
    End Sub

End Class
