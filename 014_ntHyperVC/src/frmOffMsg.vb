''' <summary>
''' A confirmation dialog. OK and Cancel only set DialogResult, which closes a modal dialog and
''' hands the choice back to the caller.
''' </summary>
Public Class frmOffMsg

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

End Class
