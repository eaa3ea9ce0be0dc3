''' <summary>
''' Shows the selected tree node from frmMain as a properties dialog, using its text and icon; both
''' buttons only close it.
''' </summary>
Public Class frmPropA

    Private Sub frmPropA_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim sItem As String
        Dim iIcon As Integer

        ' A node must already be selected, since SelectedNode is read unchecked.
        sItem = frmMain.tvList.SelectedNode.Text
        iIcon = frmMain.tvList.SelectedNode.ImageIndex

        Me.Text = sItem & " 속성"
        lblHard.Text = sItem
        ' Reuses the tree's ImageIndex in imgList2, so both image lists must keep matching icon
        ' positions.
        picHard.Image = frmMain.imgList2.Images(iIcon)
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub
End Class
