''' <summary>
''' 계정 유형 변경: edits its field of the account row (frmStep7.lblMainidx's when pStepB, else
''' frmMain.lblMainidx's), then goes back.
''' </summary>
Public Class frmStep5
    Dim vIdx As Integer

    Private Sub frmStep5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vIdx = funStepIdx()
        pdgUser.RowFilter = "idx=" & vIdx
        If pdgUser.Count > 0 Then
            If pdgUser(0).Item("Group").ToString = "Administrator" Then
                rdoStep5B.Checked = True
            Else
                rdoStep5A.Checked = True
            End If
        End If
        pdgUser.RowFilter = ""
    End Sub

    '--> 닫힐 때 계정 변경(frmStep7)으로 돌아감
    Private Sub frmStep5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        subStepBack(vIdx)
    End Sub

    '--> 표준 사용자 또는 관리자(Administrator)
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If rdoStep5B.Checked = True Then
            subStepSet(vIdx, "Group", "Administrator")
        Else
            subStepSet(vIdx, "Group", "표준 사용자")
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
