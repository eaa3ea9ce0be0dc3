Public Class frmFind

    ' 다음 찾기: 찾을 내용과 찾을 대상을 넘긴다
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        pFindText = txtFind.Text
        pFOption(0) = IIf(chkKey.Checked, 1, 0)
        pFOption(1) = IIf(chkValue.Checked, 1, 0)
        pFOption(2) = IIf(chkData.Checked, 1, 0)
        pFOption(3) = IIf(chkAll.Checked, 1, 0)
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ' 찾을 대상이 하나도 없으면 찾을 수 없다
    Private Sub chkKey_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKey.CheckedChanged, chkValue.CheckedChanged, chkData.CheckedChanged
        btnNext.Enabled = chkKey.Checked Or chkValue.Checked Or chkData.Checked
    End Sub
End Class
