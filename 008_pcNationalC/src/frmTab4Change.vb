''' <summary>
''' Dialog for changing the location shown on frmMain: it preselects lblP4Location's current text in
''' comCountry and, on OK, copies the selected item back into that label.
''' </summary>
Public Class frmTab4Change

    Private Sub frmTab4Change_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        comCountry.SelectedItem = frmMain.lblP4Location.Text
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        frmMain.lblP4Location.Text = comCountry.SelectedItem
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
