''' <summary>
''' 사진 변경: edits its field of the account row (frmStep7.lblMainidx's when pStepB, else
''' frmMain.lblMainidx's), then goes back.
''' </summary>
Public Class frmStep3
    Dim vIdx As Integer

    Private Sub frmStep3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vIdx = funStepIdx()
        For i As Integer = 0 To imgList.Images.Count - 1
            lvPic.Items.Add(CStr(i + 1), i)
        Next
    End Sub

    '--> 닫힐 때 계정 변경(frmStep7)으로 돌아감
    Private Sub frmStep3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        subStepBack(vIdx)
    End Sub

    '--> 선택한 사진(0-7)으로 변경
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If lvPic.SelectedItems.Count = 0 Then Exit Sub
        subStepSet(vIdx, "Pic", lvPic.SelectedItems(0).Index)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
