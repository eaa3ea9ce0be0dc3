''' <summary>
''' Shows a dialog whose title explains roaming profile use for the row selected in frmP3ProFile,
''' with that row's first column in place of "Name". Cancel closes it.
''' </summary>
Public Class frmP3ProFileChange
    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmP3ProFileChange_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim cP3 As String = "Name(이)가 이 컴퓨터에 로그온 할 때 운영 체제가 로밍 프로필을 사용하거나 로밍 프로필의 로컬 캐시 사본을 사용해야 합니다."
        Dim cName As String

        cName = frmP3ProFile.lvProFile.SelectedItems(0).SubItems(0).Text

        Me.lblTitle.Text = Replace(cP3, "Name", cName)

    End Sub
End Class
