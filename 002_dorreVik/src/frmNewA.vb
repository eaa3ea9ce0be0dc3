''' <summary>
''' Gathers a zone's name, file and settings and passes them to frmMain.subZoneAdd, with 0 as the
''' first argument and an empty IP. Typing a name keeps txtFile at the trimmed name plus ".dns" and
''' enables OK only for a non-blank name. On OK the radio buttons pick the kind text and update mode
''' "1" or "2", then the form closes and disposes itself.
''' </summary>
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

        If rdoKind2.Checked Then vKind = "보조 영역"
        If rdoKind3.Checked Then vKind = "스텁 영역"
        If rdoUpdate2.Checked Then vUpdate = "2"

        frmMain.subZoneAdd(0, vKind, vName, "", Trim(txtFile.Text), vUpdate)
        Me.Close()
    End Sub
End Class
