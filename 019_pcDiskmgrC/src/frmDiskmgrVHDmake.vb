''' <summary>
''' Collects a virtual disk's type, size, unit and directory, and keeps OK disabled until subCheck
''' sees a non-blank path, a size of at least 0.01 and a selected unit. Each edit of the path, size
''' or unit runs subCheck again. Confirming with OK copies the choices into the shared pDiskType,
''' pDiskSize, pDiskUnit and pDir and closes the dialog.
''' </summary>
Public Class frmDiskmgrVHDmake

  Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
    Me.DialogResult = DialogResult.Cancel
  End Sub

  Private Sub frmDiskmgrVHDmake_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    comSize.SelectedIndex = 0
    txtDir.Text = ""
    txtSize.Text = ""
    rdo2.Checked = True
    btnOk.Enabled = False
  End Sub

  Private Sub btnDir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDir.Click

  End Sub

  Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
    Dim tmpTYpe As String
    If rdo1.Checked Then
      tmpTYpe = "동적"
    Else
      tmpTYpe = "고정"
    End If

    pDiskType = tmpTYpe
    ' Val reads the leading number, so "2.5GB" gives 2.5 and text with no leading number gives 0,
    ' which subCheck has already rejected as below 0.01.
    pDiskSize = CSng(Val(txtSize.Text))
    pDiskUnit = comSize.SelectedItem
    pDir = Trim(txtDir.Text)

    Me.DialogResult = Windows.Forms.DialogResult.OK
  End Sub

  Private Sub txtDir_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDir.TextChanged
    subCheck()
  End Sub
  Private Sub txtSize_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSize.TextChanged
    subCheck()
  End Sub

  Private Sub comSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comSize.SelectedIndexChanged
    subCheck()
  End Sub

  Private Sub subCheck()
    Dim tmpDir As String = Trim(txtDir.Text)
    Dim tmpSize As Single = CSng(Val(txtSize.Text))
    Dim tmpUnit As String = comSize.SelectedItem

    If tmpDir = "" Or tmpSize < 0.01 Or tmpUnit = "" Then
      btnOk.Enabled = False
    Else
      btnOk.Enabled = True
    End If
  End Sub
End Class
