''' <summary>
''' Shows a site's name and physical path from the "|"-separated pData record. On OK it writes the
''' trimmed path back into field 5 and leaves every other field as it was.
''' </summary>
Public Class frmFTPSite

    Private Sub frmFTPSite_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    'pData 의 5: 실제 경로, 7: 사이트 이름
    Private Sub frmFTPSite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim liData = Split(pData, "|")
        ' pData must have at least eight fields, because field 7 is read.
        Me.txtSite.Text = liData(7)
        Me.txtSiteDir.Text = liData(5)
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Re-splitting pData carries the unedited fields through unchanged.
        Dim liData = Split(pData, "|")
        ' A path made only of spaces is also rejected, and the dialog stays open.
        If Trim(Me.txtSiteDir.Text) = "" Then
            MsgBox("이 사이트의 실제 경로를 지정해야 합니다.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "사이트 편집")
            Exit Sub
        End If
        liData(5) = Trim(Me.txtSiteDir.Text)
        pData = Join(liData, "|")
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
