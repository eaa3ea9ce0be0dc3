''' <summary>
''' Confirmation dialog for the disk row selected in frmMain's dgDisk grid: loading shows that row's
''' colDDisk caption as one pre-checked item. Only OK with that item still checked returns OK.
''' </summary>
Public Class frmDiskmgrDiskFirstSet

    Private Sub frmDiskmgrDiskFirstSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sCaption As String
        ' A negative pDiskSel means no row is chosen, so Load returns Cancel before the grid is
        ' indexed with it.
        If pDiskSel < 0 Then
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Exit Sub
        End If

        sCaption = frmMain.dgDisk.Rows(pDiskSel).Cells("colDDisk").Value
        chkDisk.Items.Clear()
        chkDisk.Items.Add(sCaption, True)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If chkDisk.Items.Count < 1 Then Exit Sub
        If chkDisk.GetItemChecked(0) Then Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
