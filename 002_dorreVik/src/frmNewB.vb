Public Class frmNewB

    Private Sub frmNewB_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub txtIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP.TextChanged
        Dim vIPR() As String
        If Trim(txtIP.Text) = "" Then
            txtName.Text = ""
            txtFile.Text = ""
            btnOk.Enabled = False
        Else
            ' The network ID 10.0.0 gives the zone 0.0.10.in-addr.arpa.
            vIPR = Split(Trim(txtIP.Text), ".")
            Array.Reverse(vIPR)
            txtName.Text = Join(vIPR, ".") & ".in-addr.arpa"
            txtFile.Text = txtName.Text & ".dns"
            btnOk.Enabled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vName As String = txtName.Text
        Dim vKind As String = "표준 주 영역"
        Dim vUpdate As String = "1"

        If rdoKind2.Checked Then vKind = "보조 영역"
        If rdoKind3.Checked Then vKind = "스텁 영역"
        If rdoUpdate2.Checked Then vUpdate = "2"

        ' IP keeps the network ID with a closing dot ("10.0.0."): frmNewPTR and frmEditPTR show it
        ' in front of the host part the user types.
        frmMain.subZoneAdd(1, vKind, vName, Trim(txtIP.Text) & ".", Trim(txtFile.Text), vUpdate)
        Me.Close()
    End Sub
End Class
