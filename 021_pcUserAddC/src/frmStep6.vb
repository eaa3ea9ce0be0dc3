''' <summary>
''' 다른 계정 관리: lists the accounts; the one chosen is shown in frmStep7 on the way back.
''' </summary>
Public Class frmStep6
    Dim vIdx As Integer

    Private Sub frmStep6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vIdx = funStepIdx()
        For i As Integer = 0 To pdgUser.Count - 1
            Dim vItem As New ListViewItem(pdgUser(i)("name").ToString, CInt(Val(pdgUser(i)("Pic").ToString)))
            vItem.Tag = pdgUser(i)("idx")
            lvUser.Items.Add(vItem)
        Next
    End Sub

    '--> 닫힐 때 계정 변경(frmStep7)으로 돌아감
    Private Sub frmStep6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        subStepBack(vIdx)
    End Sub

    '--> 선택한 계정으로 계정 변경(frmStep7)에 돌아감
    Private Sub lvUser_ItemActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvUser.ItemActivate
        vIdx = lvUser.SelectedItems(0).Tag
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
