Public Class frmNewA

    Private Sub frmNewA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        txtFile.Text = Trim(txtName.Text) & ".dns"
        If Trim(txtName.Text) = "" Then
            btnOk.Enabled = False
        Else
            btnOk.Enabled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vName As String = Trim(txtName.Text)
        Dim vKind As String = "표준 주 영역"
        Dim vUpdate As String = "1"
        Dim vIdx As Integer

        If rdoKind2.Checked Then vKind = "보조 영역"
        If rdoKind3.Checked Then vKind = "스텁 영역"
        If rdoUpdate2.Checked Then vUpdate = "2"

        ' Columns as funOpenExamInfo makes them: idx, Part, Kind, Name, IP, File, Update, PropSOA,
        ' PropName, PropWINS, PropArea, Host, State, IP4.
        vIdx = Val(vdgView.Table.Compute("Max(idx)", "").ToString) + 1
        vdgView.Table.Rows.Add(vIdx, "정방향", vKind, vName, "", Trim(txtFile.Text), vUpdate, "", _
                               frmMain.tvLeft.Nodes(0).Nodes(0).Text, "", "", "", "실행 중", "0")

        Dim childnode As New TreeNode(vName, 3, 3)
        childnode.Name = vIdx.ToString
        childnode.Tag = "정방향"
        Dim tnode As TreeNode = frmMain.tvLeft.Nodes(0).Nodes(0).Nodes(0)
        tnode.Nodes.Add(childnode)
        tnode.Expand()
        ' Selecting the new zone and then the folder again rebuilds the folder's zone list.
        frmMain.tvLeft.SelectedNode = childnode
        frmMain.tvLeft.SelectedNode = tnode
        Me.Close()
    End Sub
End Class
