''' <summary>
''' 계정 삭제: deletes the account row (frmStep7.lblMainidx's when pStepB, else frmMain.lblMainidx's);
''' frmStep7 closes with it.
''' </summary>
Public Class frmStep10
    Dim vIdx As Integer
    Dim vDel As Boolean

    Private Sub frmStep10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vIdx = funStepIdx()
    End Sub

    '--> 닫힐 때 계정 변경(frmStep7)으로 돌아감, 삭제했으면 frmStep7 을 닫음(frmMain 이 보임)
    Private Sub frmStep10_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If pStepB = True And vDel = True Then
            frmStep7.Close()
        Else
            subStepBack(vIdx)
        End If
    End Sub

    '--> 계정 삭제
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        pdgUser.RowFilter = "idx=" & vIdx
        If pdgUser.Count > 0 Then
            pdgUser(0).Delete()
        End If
        pdgUser.RowFilter = ""
        vDel = True
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
