''' <summary>
''' Shows one user's account details and links to other step forms. subUserSet filters the shared
''' pdgUser view to one idx, fills the name, group, password and picture displays, shows or hides
''' link labels based on the row, then clears the filter. The idx is kept in lblMainidx so
''' lblStep707_Click can find the same row again. Each link sets the shared pStepB flag, hides this
''' form and shows another form; closing the form shows frmMain.
''' </summary>
Public Class frmStep7
    Private Sub frmStep7_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim pnt As New Point
        ' Centers the form on mdiMain: with mdiMain 800 wide and the form 300 wide, X = 250. This
        ' runs on Activated as well as Load, so the form is centered again when it is shown after
        ' being hidden.
        pnt.X = Math.Round((mdiMain.Width - Me.Width) / 2, 0)
        pnt.Y = Math.Round((mdiMain.Height - Me.Height) / 2, 0)
        Me.Location = pnt
    End Sub
    Private Sub frmStep7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmMain.Show()
    End Sub
    Private Sub frmStep7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pnt As New Point
        pnt.X = Math.Round((mdiMain.Width - Me.Width) / 2, 0)
        pnt.Y = Math.Round((mdiMain.Height - Me.Height) / 2, 0)
        Me.Location = pnt
    End Sub
    Public Sub subUserSet(ByVal vidx As Integer)
        Dim piIdx As Integer = 0

        ' lblStep707_Click reads this label back to find the same row again.
        Me.lblMainidx.Text = vidx
        pdgUser.RowFilter = "idx=" & vidx
        If pdgUser.Count > 0 Then
            ' Val turns an empty or non-numeric Pic value into 0, which selects the first image in
            ' imgList.
            piIdx = Val(pdgUser.Item(0)("Pic").ToString)

            Me.picStep7User.Image = imgList.Images.Item(piIdx)
            Me.lblStep7Name.Text = pdgUser.Item(0)("name").ToString
            ' LCase makes the guest check case-insensitive, so "Guest" also matches.
            If LCase(pdgUser.Item(0)("name").ToString) = "guest" Then
                Me.lblStep7Group.Text = "Guest 계정 사용 안 함"
            Else
                Me.lblStep7Group.Text = pdgUser.Item(0)("Group").ToString
            End If
            '암호.. 암호만들기, 변경, 제거
            If Not pdgUser.Item(0)("Pass").ToString = "" Then
                Me.lblStep7Pass.Text = "암호 사용"
                Me.lblStep702.Visible = False
                Me.lblStep703.Visible = True
                Me.lblStep704.Visible = True
            Else
                Me.lblStep7Pass.Text = ""
                Me.lblStep702.Visible = True
                Me.lblStep703.Visible = False
                Me.lblStep704.Visible = False
            End If
            ' The delete link 707 is hidden only when Show is exactly 1.
            If Val(pdgUser.Item(0)("Show").ToString) = 1 Then
                Me.lblStep707.Visible = False
            Else
                Me.lblStep707.Visible = True
            End If
        End If
        pdgUser.RowFilter = ""
    End Sub

    Private Sub lblStep701_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep701.Click
        pStepB = True
        Me.Hide()
        frmStep4.Show()
    End Sub

    Private Sub lblStep702_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep702.Click
        pStepB = True
        Me.Hide()
        frmStep9.Show()
    End Sub

    Private Sub lblStep703_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep703.Click
        pStepB = True
        Me.Hide()
        frmStep1.Show()
    End Sub

    Private Sub lblStep704_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep704.Click
        pStepB = True
        Me.Hide()
        frmStep2.Show()
    End Sub

    Private Sub lblStep705_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep705.Click
        pStepB = True
        Me.Hide()
        frmStep3.Show()
    End Sub

    Private Sub lblStep706_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep706.Click
        pStepB = True
        Me.Hide()
        frmStep5.Show()
    End Sub

    Private Sub lblStep707_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep707.Click
        Dim bFind As Boolean = False
        Dim psName As String = ""
        pStepB = True
        ' This uses the idx that subUserSet stored in lblMainidx.
        pdgUser.RowFilter = "idx=" & Val(Me.lblMainidx.Text)
        If pdgUser.Count > 0 Then
            bFind = True
            psName = pdgUser.Item(0)("name").ToString
        End If
        ' The filter is cleared before the branch, so the view never stays filtered, even when no
        ' row matched.
        pdgUser.RowFilter = ""
        ' If no row matched, the click only sets pStepB and the form stays visible.
        If bFind = True Then
            ' The name is written into frmStep10's labels before that form is shown.
            frmStep10.lblStep10Title.Text = psName & " 계정을 삭제 하시겠습니까?"
            frmStep10.lblStep10Sub.Text = "Windows에서 " & psName & "의 모든 파일을 삭제한 후 " & psName & " 계정을 삭제합니다."
            Me.Hide()
            frmStep10.Show()
        End If

    End Sub

    Private Sub lblStep708_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblStep708.Click
        pStepB = True
        Me.Hide()
        frmStep6.Show()
    End Sub
End Class
