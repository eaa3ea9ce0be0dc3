''' <summary>
''' 암호 변경: edits its field of the account row (frmStep7.lblMainidx's when pStepB, else
''' frmMain.lblMainidx's), then goes back.
''' </summary>
Public Class frmStep1
    Dim vIdx As Integer

    Private Sub frmStep1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vIdx = funStepIdx()
    End Sub

    '--> 닫힐 때 계정 변경(frmStep7)으로 돌아감
    Private Sub frmStep1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        subStepBack(vIdx)
    End Sub

    '--> 새 암호로 변경
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        subStepSet(vIdx, "Pass", txtPass.Text)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
