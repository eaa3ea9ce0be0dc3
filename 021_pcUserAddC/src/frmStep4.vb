''' <summary>
''' 계정 이름 변경: edits its field of the account row (frmStep7.lblMainidx's when pStepB, else
''' frmMain.lblMainidx's), then goes back.
''' </summary>
Public Class frmStep4
    Dim vIdx As Integer

    Private Sub frmStep4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        vIdx = funStepIdx()
    End Sub

    '--> 닫힐 때 계정 변경(frmStep7)으로 돌아감
    Private Sub frmStep4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        subStepBack(vIdx)
    End Sub

    '--> 이름 변경 (빈 이름은 거부)
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If Trim(txtName.Text) = "" Then
            MsgBox("계정 이름을 입력하십시오.", MsgBoxStyle.Exclamation, "계정 이름 변경")
            Exit Sub
        End If
        subStepSet(vIdx, "name", txtName.Text)
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
