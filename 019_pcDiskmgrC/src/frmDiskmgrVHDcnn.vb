''' <summary>
''' Asks for a directory and enables OK only when the trimmed path is non-blank and the shared
''' pDiskSize and pDiskUnit, which frmDiskmgrVHDmake stores on OK, hold a positive size and a unit.
''' </summary>
Public Class frmDiskmgrVHDcnn

  Private Sub frmDiskmgrVHDcnn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    txtDir.Text = ""
    btnOk.Enabled = False

  End Sub

  Private Sub btnDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDir.Click

  End Sub

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.DialogResult = DialogResult.Cancel
  End Sub

  Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
    Me.DialogResult = Windows.Forms.DialogResult.OK
  End Sub
  Private Sub txtDir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDir.TextChanged
    Dim tmpDir As String = Trim(txtDir.Text)
    ' A path of only spaces, or no size and unit stored yet, keeps OK disabled.
    If tmpDir <> "" And pDiskSize > 0 And pDiskUnit <> "" Then
      btnOk.Enabled = True
    Else
      btnOk.Enabled = False
    End If
  End Sub
End Class
