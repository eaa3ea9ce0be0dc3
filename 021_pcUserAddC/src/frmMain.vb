Public Class frmMain

    '--> 자식 폼이 닫힐 때
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vStart As Point
        vStart.X = (mdiMain.ClientSize.Width - Me.Width) / 2
        vStart.Y = (mdiMain.ClientSize.Height - Me.Height) / 2
        Me.Location = vStart
        subOpenUser()
    End Sub

    ''' <summary>
    ''' Builds the accounts behind pdgUser: idx, name, Group, Pass ("" = no password), Pic (image
    ''' 0-7), Show (1 = no delete link), setup (UAC level 1-4), Edit (1 = changed).
    ''' </summary>
    Private Sub subOpenUser()
        Dim vTable As New DataTable("User")
        vTable.Columns.Add("idx", Type.GetType("System.Int32"))
        vTable.Columns.Add("name")
        vTable.Columns.Add("Group")
        vTable.Columns.Add("Pass")
        vTable.Columns.Add("Pic")
        vTable.Columns.Add("Show")
        vTable.Columns.Add("setup")
        vTable.Columns.Add("Edit")
        vTable.Rows.Add(1, "MyPC", "Administrator", "", 0, 1, 3, 0)
        vTable.Rows.Add(2, "Guest", "Guest", "", 1, 1, 3, 0)
        vTable.Rows.Add(3, "User1", "표준 사용자", "1234", 2, 0, 3, 0)
        pdgUser = New DataView(vTable)
        Me.lblMainidx.Text = 1 '//이 컴퓨터에 로그인한 계정(MyPC): 사용자 계정 컨트롤 설정이 읽고 씀
    End Sub

    '--> 보일 때마다 계정 목록을 pdgUser 에서 다시 채움 (계정 변경에서 돌아올 때)
    Private Sub frmMain_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible = False Then Exit Sub
        lvUser.Items.Clear()
        For i As Integer = 0 To pdgUser.Count - 1
            Dim vItem As New ListViewItem(pdgUser(i)("name").ToString, CInt(Val(pdgUser(i)("Pic").ToString)))
            vItem.Tag = pdgUser(i)("idx")
            lvUser.Items.Add(vItem)
        Next
    End Sub

    '--> 계정을 누르면 계정 변경(frmStep7)
    Private Sub lvUser_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvUser.ItemActivate
        Me.Hide()
        frmStep7.subUserSet(lvUser.SelectedItems(0).Tag)
        frmStep7.Show()
    End Sub

    '--> 사용자 계정 컨트롤 설정 변경
    Private Sub lblMain01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMain01.Click
        pStepB = False
        frmUserSet.ShowDialog()
    End Sub

    Private Sub mnuFileClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileClose.Click
        Me.Close()
    End Sub
End Class
