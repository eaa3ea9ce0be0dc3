Imports Pgm = ntProgramC

Public Class NtProgramCTests

    Private Const NoneChecked As String = "설치할 프로그램을 하나 이상 선택하십시오."

    ''' <summary>
    ''' Shows the MDI parent and pumps messages so its startup runs, then returns frmMain's default
    ''' instance, which StartShowsStepOneWithItsList checks is the MDI child that mdiMain opened.
    ''' </summary>
    Private Function Open() As Pgm.frmMain
        Pgm.My.MyProject.Forms.mdiMain.Show()
        Pump()
        Return Pgm.My.MyProject.Forms.frmMain
    End Function

    ' Clicks a row's check box on step 1 as a user does: the grid raises CellContentClick on that cell.
    Private Sub Check(ByVal vMain As Pgm.frmMain, ByVal vRow As Integer)
        Dim vGrid = vMain.dgStep1
        ' The value is read first so the assert below can prove that the click toggled it in
        ' either direction, so Check also unticks a ticked row.
        Dim vBefore = CBool(vGrid.Rows(vRow).Cells(0).Value)
        ' Making the cell current before raising the event leaves the grid as a real click would,
        ' so any code that reads CurrentCell sees this cell.
        vGrid.CurrentCell = vGrid.Rows(vRow).Cells(0)
        Raise(vGrid, "CellContentClick", New DataGridViewCellEventArgs(0, vRow))
        ' The click's edit is committed at once, so the row reads its new state.
        Assert.Equal(Not vBefore, CBool(vGrid.Rows(vRow).Cells(0).Value))
    End Sub

    ''' <summary>
    ''' Each pass is one 다음 click. From step n, k clicks that are not refused end on step n + k. For
    ''' example, 18 clicks from step 1 reach step 19.
    ''' </summary>
    Private Sub NextTimes(ByVal vMain As Pgm.frmMain, ByVal vCount As Integer)
        For i = 1 To vCount
            vMain.btnNext.PerformClick()
        Next
    End Sub

    ' The steps marked in the step list.
    Private Function Marked(ByVal vMain As Pgm.frmMain) As String
        ' Joins the first cell of every selected row of dgLeft. One highlighted step gives just
        ' its title, and no selection gives an empty string.
        Return String.Join(",", vMain.dgLeft.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
    End Function

    Private Sub TypeIn(ByVal vBox As Form, ByVal vText As String)
        ' Single throws unless the dialog holds exactly one TextBox, and AcceptButton must be set,
        ' so this helper fits only a one-field dialog with a default button.
        vBox.Controls.OfType(Of TextBox)().Single().Text = vText
        vBox.AcceptButton.PerformClick()
    End Sub

    <Fact>
    Public Sub StartShowsStepOneWithItsList()
        Dim vMain = Open()
        Try
            Assert.Same(Pgm.My.MyProject.Forms.mdiMain, vMain.MdiParent)
            Assert.True(vMain.panStep1.Visible AndAlso vMain.panStep1.Height > 300)
            Assert.Equal({"파일 서비스", "웹 서비스", "인쇄 서비스"},
                         vMain.dgStep1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray())
            ' The step list holds one row per step, 20 in all, matching panStep1 through panStep20
            ' used below.
            Assert.Equal(20, vMain.dgLeft.Rows.Count)
            Assert.Equal("프로그램 선택", vMain.lblTitle.Text)
            Assert.Equal("프로그램 선택", Marked(vMain))
            Assert.False(vMain.btnPrev.Enabled)
            Assert.True(vMain.btnNext.Enabled)
        Finally
            Pgm.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub NextAndPreviousWalkTheStepsOnceAProgramIsChecked()
        Dim vMain = Open()
        Try
            ' With no row ticked, 다음 only shows the NoneChecked message and stays on step 1.
            Assert.Equal(NoneChecked, MsgAnswer(Sub() vMain.btnNext.PerformClick()))
            Assert.True(vMain.panStep1.Visible)
            Check(vMain, 1)
            vMain.btnNext.PerformClick()
            Assert.True(vMain.panStep2.Visible)
            Assert.False(vMain.panStep1.Visible)
            Assert.Equal("소개", vMain.lblTitle.Text)
            Assert.Equal("소개", Marked(vMain))
            Assert.True(vMain.btnPrev.Enabled)
            ' The first click already moved to step 2, so 17 more give 2 + 17 = 19. That is the
            ' last step, where 다음 is disabled.
            NextTimes(vMain, 17)
            Assert.True(vMain.panStep19.Visible)
            Assert.Equal("대상 컴퓨터", vMain.lblTitle.Text)
            Assert.False(vMain.btnNext.Enabled)
            vMain.btnPrev.PerformClick()
            Assert.True(vMain.panStep18.Visible)
            Assert.False(vMain.panStep19.Visible)
            Assert.Equal("추가 서비스", Marked(vMain))
            Assert.True(vMain.btnNext.Enabled)
        Finally
            Pgm.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub Step19AddsAndRemovesEntries()
        Dim vMain = Open()
        Try
            Check(vMain, 0)
            ' 18 clicks from step 1 land on step 19, whose list this test edits.
            NextTimes(vMain, 18)
            Modal(Sub() vMain.btnStep19Add.PerformClick(), Sub(f) TypeIn(f, "SERVER1"))
            Modal(Sub() vMain.btnStep19Add.PerformClick(), Sub(f) TypeIn(f, "SERVER2"))
            ' The third dialog is cancelled, so only two names end up in the list.
            Modal(Sub() vMain.btnStep19Add.PerformClick(), Sub(f) f.CancelButton.PerformClick())
            Dim vItems = Function() vMain.lvStep19.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).ToArray()
            Assert.Equal({"SERVER1", "SERVER2"}, vItems())
            ' Selecting the first item and deleting removes SERVER1 only. The remaining item keeps
            ' its place.
            vMain.lvStep19.Items(0).Selected = True
            vMain.btnStep19Del.PerformClick()
            Assert.Equal({"SERVER2"}, vItems())
            ' Nothing selected: nothing removed.
            vMain.btnStep19Del.PerformClick()
            Assert.Equal({"SERVER2"}, vItems())
        Finally
            Pgm.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub FinishShowsTheResult()
        Dim vMain = Open()
        Try
            Check(vMain, 0)
            Check(vMain, 2)
            ' Two clicks reach step 3. btnOk pressed from there jumps straight to the result step,
            ' panStep20.
            NextTimes(vMain, 2)
            vMain.btnOk.PerformClick()
            Assert.True(vMain.panStep20.Visible)
            Assert.False(vMain.panStep3.Visible)
            Assert.Equal("설치를 완료했습니다.", vMain.lblStep20Msg.Text)
            ' The result tree lists only the ticked rows 0 and 2, in grid order.
            Assert.Equal({"파일 서비스", "인쇄 서비스"}, vMain.tvStep20.Nodes.Cast(Of TreeNode)().Select(Function(n) n.Text).ToArray())
            Assert.Equal("결과", vMain.lblTitle.Text)
            Assert.Equal("결과", Marked(vMain))
            ' On the result step every navigation button is off.
            Assert.False(vMain.btnPrev.Enabled Or vMain.btnNext.Enabled Or vMain.btnOk.Enabled)
        Finally
            Pgm.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CancelAsksThenEndsTheProgram()
        ' Captured before the click because My.Forms hands out a new instance once the old one is
        ' disposed. Reading it afterwards would never see the disposed form.
        Dim vMdi = Pgm.My.MyProject.Forms.mdiMain
        Dim vMain = Open()
        Try
            Assert.Equal("마법사를 종료하시겠습니까?", MsgAnswer(Sub() vMain.btnCancel.PerformClick(), DialogResult.No))
            ' Pumping gives any close triggered by the answer time to run before Visible is read.
            Pump(1500)
            Assert.True(vMain.Visible)
            MsgAnswer(Sub() vMain.btnCancel.PerformClick(), DialogResult.Yes)
            Pump(1500)
            Assert.True(vMdi.IsDisposed)
        Finally
            ' Disposes only when the Yes answer did not already end the program.
            If Not vMdi.IsDisposed Then vMdi.Dispose()
        End Try
    End Sub

    ' A second click takes the check back at once, and 마침 checks step 1 as 다음 does.
    <Fact>
    Public Sub FinishIsRefusedLikeNextOnceTheCheckIsTakenBack()
        Dim vMain = Open()
        Try
            Check(vMain, 1)
            Check(vMain, 1)
            Assert.Equal(NoneChecked, MsgAnswer(Sub() vMain.btnOk.PerformClick()))
            Assert.True(vMain.panStep1.Visible)
            Assert.False(vMain.panStep20.Visible)
        Finally
            Pgm.My.MyProject.Forms.mdiMain.Dispose()
        End Try
    End Sub

End Class
