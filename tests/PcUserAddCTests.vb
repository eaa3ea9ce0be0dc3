Imports Ua = pcUserAddC

Public Class PcUserAddCTests

    ' Starts as the program does: mdiMain shows frmMain, which makes the accounts (MyPC, Guest, User1).
    Private Function Start() As Ua.frmMain
        Ua.My.MyProject.Forms.mdiMain.Show() : Pump()
        Return Ua.My.MyProject.Forms.frmMain
    End Function

    ' Disposes the forms shown outside mdiMain as well (frmStep4 owns a message box).
    Private Sub Finish()
        With Ua.My.MyProject.Forms
            .frmStep1 = Nothing : .frmStep2 = Nothing : .frmStep3 = Nothing : .frmStep4 = Nothing
            .frmStep5 = Nothing : .frmStep6 = Nothing : .frmStep9 = Nothing : .frmStep10 = Nothing
            .frmStep7 = Nothing : .frmUserSet = Nothing
            .mdiMain.Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Fires the named event on the control through Ui.Raise with empty event data, then calls
    ''' Pump() so whatever the handler opens or closes exists before the caller reads any form
    ''' state.
    ''' </summary>
    Private Sub Raise(ByVal c As Control, ByVal method As String)
        Ui.Raise(c, method, EventArgs.Empty)
        Pump()
    End Sub

    ' Clicks an account in a list (one click opens it).
    Private Sub Pick(ByVal lv As ListView, ByVal name As String)
        ' First throws when no item has this text, so a missing account fails the test here. The
        ' item is selected before ItemActivate is raised so that the handler can find which
        ' account was chosen.
        lv.Items.Cast(Of ListViewItem)().First(Function(it) it.Text = name).Selected = True
        Raise(lv, "ItemActivate")
    End Sub

    ' Opens an account's 계정 변경 page from frmMain.
    Private Function Account(ByVal vMain As Ua.frmMain, ByVal name As String) As Ua.frmStep7
        Pick(vMain.lvUser, name)
        ' The ItemActivate handler is what shows frmStep7, so this returns the same default
        ' instance the handler just filled for the picked account.
        Return Ua.My.MyProject.Forms.frmStep7
    End Function

    Private Function Row(ByVal idx As Integer) As DataRow
        ' Looks up a row of pdgUser.Table by its idx. In these tests idx 1 is MyPC (its password
        ' lands in Row(1)) and idx 3 is User1 (Row(3) holds the name "User1"). Indexing (0) throws
        ' when no row matches.
        Return Ua.pdgUser.Table.Select("idx=" & idx)(0)
    End Function

    Private Function Names(ByVal lv As ListView) As String
        ' Joins the item texts in display order, giving for example "MyPC,Guest,User1", so one
        ' assertion checks both membership and order.
        Return String.Join(",", lv.Items.Cast(Of ListViewItem)().Select(Function(it) it.Text))
    End Function

    <Fact>
    Public Sub AnAccountsSummaryShowsNameGroupPasswordAndPicture()
        Dim vMain = Start()
        Try
            Assert.Equal("MyPC,Guest,User1", Names(vMain.lvUser))
            Dim f7 = Account(vMain, "User1")
            ' Opening an account page hides frmMain, and closing the page shows frmMain again
            ' (checked after f7.Close).
            Assert.True(f7.Visible AndAlso Not vMain.Visible)
            Assert.Equal("User1|표준 사용자|암호 사용", f7.lblStep7Name.Text & "|" & f7.lblStep7Group.Text & "|" & f7.lblStep7Pass.Text)
            Assert.NotNull(f7.picStep7User.Image)
            ' For an account with a password, the change (703), remove (704) and delete (707)
            ' links are shown and the create-password link (702) is hidden. GuestShows... checks
            ' the opposite case.
            Assert.True(f7.lblStep703.Visible AndAlso f7.lblStep704.Visible AndAlso f7.lblStep707.Visible AndAlso Not f7.lblStep702.Visible)
            f7.Close() : Pump()
            Assert.True(vMain.Visible)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub GuestShowsItIsOffAndTheOwnAccountHasNoDeleteLink()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "Guest")
            ' For Guest, the group label shows the account's off state instead of a group name.
            Assert.Equal("Guest 계정 사용 안 함", f7.lblStep7Group.Text)
            f7.Close() : Pump()
            f7 = Account(vMain, "MyPC")
            Assert.Equal("Administrator", f7.lblStep7Group.Text)
            Assert.Equal("", f7.lblStep7Pass.Text)
            ' MyPC has no password, so only the create link (702) shows. It is also the account
            ' being managed, so it gets no delete link (707).
            Assert.True(f7.lblStep702.Visible AndAlso Not f7.lblStep703.Visible AndAlso Not f7.lblStep707.Visible)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub RenameShowsTheNewNameInTheSummaryAndTheList()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "User1")
            Raise(f7.lblStep701, "Click")
            Dim f4 = Ua.My.MyProject.Forms.frmStep4
            Assert.True(f4.Visible AndAlso Not f7.Visible)
            f4.txtName.Text = "Kim" : f4.btnOk.PerformClick() : Pump()
            Assert.True(f7.Visible)
            Assert.Equal("Kim", f7.lblStep7Name.Text)
            ' A rename also sets the row's Edit field to "1", and the new name reaches frmMain's
            ' list only after f7 closes.
            Assert.Equal("1", Row(3)("Edit").ToString)
            f7.Close() : Pump()
            Assert.Equal("MyPC,Guest,Kim", Names(vMain.lvUser))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub AnEmptyNameIsRefusedAndTheNameKept()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "User1")
            Raise(f7.lblStep701, "Click")
            Dim f4 = Ua.My.MyProject.Forms.frmStep4
            f4.txtName.Text = "  "
            ' MsgAnswer performs the click and returns the text of the message box it raises. A
            ' name made only of spaces is refused, and frmStep4 stays open.
            Assert.Equal("계정 이름을 입력하십시오.", MsgAnswer(Sub() f4.btnOk.PerformClick()))
            Assert.True(f4.Visible)
            ' Cancel goes back to f7 and writes nothing, so both the label and the row still hold
            ' "User1".
            f4.btnCancel.PerformClick() : Pump()
            Assert.True(f7.Visible)
            Assert.Equal("User1", f7.lblStep7Name.Text)
            Assert.Equal("User1", Row(3)("name"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub PasswordIsCreatedChangedAndRemoved()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "MyPC")
            ' The links open separate forms: 702 opens frmStep9 (create), 703 opens frmStep1
            ' (change) and 704 opens frmStep2 (remove, which only asks for confirmation). Each one
            ' writes the Pass field of the row.
            Raise(f7.lblStep702, "Click")
            Ua.My.MyProject.Forms.frmStep9.txtPass.Text = "abc"
            Ua.My.MyProject.Forms.frmStep9.btnOk.PerformClick() : Pump()
            Assert.Equal("암호 사용", f7.lblStep7Pass.Text)
            Assert.True(f7.lblStep703.Visible AndAlso f7.lblStep704.Visible AndAlso Not f7.lblStep702.Visible)
            Assert.Equal("abc", Row(1)("Pass"))
            Raise(f7.lblStep703, "Click")
            Ua.My.MyProject.Forms.frmStep1.txtPass.Text = "xyz"
            Ua.My.MyProject.Forms.frmStep1.btnOk.PerformClick() : Pump()
            Assert.Equal("xyz", Row(1)("Pass"))
            Raise(f7.lblStep704, "Click")
            Ua.My.MyProject.Forms.frmStep2.btnOk.PerformClick() : Pump()
            Assert.Equal("", f7.lblStep7Pass.Text)
            Assert.True(f7.lblStep702.Visible AndAlso Not f7.lblStep703.Visible)
            Assert.Equal("", Row(1)("Pass"))
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub PictureChangesToTheOneChosen()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "User1")
            Raise(f7.lblStep705, "Click")
            Dim f3 = Ua.My.MyProject.Forms.frmStep3
            ' frmStep3 offers 8 pictures. Choosing item 5 stores Pic = "5", so Pic holds the
            ' zero-based index of the chosen item.
            Assert.Equal(8, f3.lvPic.Items.Count)
            f3.lvPic.Items(5).Selected = True
            f3.btnOk.PerformClick() : Pump()
            Assert.True(f7.Visible)
            Assert.Equal("5", Row(3)("Pic").ToString)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub TypeChangesBetweenStandardAndAdministrator()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "User1")
            Raise(f7.lblStep706, "Click")
            Dim f5 = Ua.My.MyProject.Forms.frmStep5
            ' User1 opens with rdoStep5A (standard) checked. Checking rdoStep5B and pressing OK
            ' makes the group label read Administrator.
            Assert.True(f5.rdoStep5A.Checked)
            f5.rdoStep5B.Checked = True
            f5.btnOk.PerformClick() : Pump()
            Assert.Equal("Administrator", f7.lblStep7Group.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub DeletingAnAccountClosesItsPageAndDropsItFromTheList()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "User1")
            Raise(f7.lblStep707, "Click")
            Dim f10 = Ua.My.MyProject.Forms.frmStep10
            Assert.Equal("User1 계정을 삭제 하시겠습니까?", f10.lblStep10Title.Text)
            f10.btnOk.PerformClick() : Pump()
            ' Deleting disposes the page instead of hiding it and shows frmMain again. The row is
            ' removed from pdgUser.Table, taking the count from 3 to 2.
            Assert.True(f7.IsDisposed AndAlso vMain.Visible)
            Assert.Equal("MyPC,Guest", Names(vMain.lvUser))
            Assert.Equal(2, Ua.pdgUser.Table.Rows.Count)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub ManagingAnotherAccountShowsTheOneChosen()
        Dim vMain = Start()
        Try
            Dim f7 = Account(vMain, "MyPC")
            Raise(f7.lblStep708, "Click")
            Dim f6 = Ua.My.MyProject.Forms.frmStep6
            Assert.Equal("MyPC,Guest,User1", Names(f6.lvUser))
            Pick(f6.lvUser, "User1")
            ' Picking an account in frmStep6 disposes frmStep6 and refills the same frmStep7
            ' instance. lblMainidx then holds the new account's idx, "3" for User1.
            Assert.True(f7.Visible AndAlso f6.IsDisposed)
            Assert.Equal("User1", f7.lblStep7Name.Text)
            Assert.Equal("3", f7.lblMainidx.Text)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub UacLevelIsSavedOnOkAndShownAgain()
        Dim vMain = Start()
        Try
            ' Modal runs the first action, which opens a modal dialog, and passes that dialog to
            ' the second. The slider starts at level 3 with panC shown at 378×233. Moving it to 1
            ' swaps in panA at panC's location.
            Modal(Sub() Raise(vMain.lblMain01, "Click"),
                  Sub(f)
                      Dim u = DirectCast(f, Ua.frmUserSet)
                      Assert.Equal(3, u.tbar.Value)
                      Assert.True(u.panC.Visible AndAlso u.panC.Size = New Size(378, 233))
                      u.tbar.Value = 1 : Raise(u.tbar, "Scroll")
                      Assert.True(u.panA.Visible AndAlso Not u.panC.Visible AndAlso u.panA.Location = u.panC.Location)
                      u.btnOk.PerformClick()
                  End Sub)
            ' OK writes setup = "1" into every row of the table and marks row 1 as edited.
            Assert.True(Ua.pdgUser.Table.Rows.Cast(Of DataRow)().All(Function(r) r("setup").ToString = "1"))
            Assert.Equal("1", Row(1)("Edit").ToString)
            ' The second opening shows the saved level (1). Moving to 4 and then cancelling leaves
            ' the stored setup at "1".
            Modal(Sub() Raise(vMain.lblMain01, "Click"),
                  Sub(f)
                      Dim u = DirectCast(f, Ua.frmUserSet)
                      Assert.True(u.tbar.Value = 1 AndAlso u.panA.Visible)
                      u.tbar.Value = 4 : Raise(u.tbar, "Scroll")
                      u.btnCancel.PerformClick()
                  End Sub)
            Assert.Equal("1", Row(2)("setup").ToString)
        Finally
            Finish()
        End Try
    End Sub

    <Fact>
    Public Sub FileExitEndsTheProgram()
        Dim vMdi = Ua.My.MyProject.Forms.mdiMain
        Dim vMain = Start()
        ' Exiting from frmMain's File menu is expected to dispose mdiMain itself. This test calls
        ' Pump with 1500 before that is checked.
        vMain.mnuFileClose.PerformClick()
        Pump(1500)
        Assert.True(vMdi.IsDisposed)
    End Sub

End Class
