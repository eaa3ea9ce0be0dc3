''' <summary>
''' Edits the connection time limit, bandwidth and connection count held in fields 12 to 14 of the
''' "|"-separated pData record. 4294967295 means no limit and is shown as an unchecked box.
''' </summary>
Public Class frmWebBlock

    Private Sub frmWebBlock_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    'pData 의 12: 연결 제한 시간, 13: 대역폭, 14: 연결 수 (4294967295 = 제한 없음)
    Private Sub frmWebBlock_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim liData = Split(pData, "|")
        txtTime.Text = liData(12)
        ' Any value other than 4294967295 checks the box and fills in the number.
        chkBand.Checked = (liData(13) <> "4294967295")
        If chkBand.Checked Then txtBand.Text = liData(13)
        chkConn.Checked = (liData(14) <> "4294967295")
        If chkConn.Checked Then txtConn.Text = liData(14)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim liData = Split(pData, "|")
        ' Val keeps the leading number, so "30s" is stored as 30 and an empty box as 0.
        liData(12) = Val(txtTime.Text)
        ' An unchecked box writes the no-limit value back. A checked box with empty text stores 0.
        If chkBand.Checked Then liData(13) = Val(txtBand.Text) Else liData(13) = "4294967295"
        If chkConn.Checked Then liData(14) = Val(txtConn.Text) Else liData(14) = "4294967295"
        pData = Join(liData, "|")
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
