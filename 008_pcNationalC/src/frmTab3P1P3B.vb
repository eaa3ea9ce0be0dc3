''' <summary>
''' Lets the user pick a key combination: loading checks the radio button matching pKeySQ, and OK
''' writes the chosen text into the colValue cell of frmTab3P1.dgP3's first selected row.
''' </summary>
Public Class frmTab3P1P3B

    Private Sub frmTab3P1P3B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If pKeySQ = "(없음)" Then
            rdoL1.Checked = True
            rdoR1.Checked = True
        Else
            Dim pArr As String()
            ' Only the text before the first plus sign is compared, so "Ctrl+Shift" selects rdoL2,
            ' while a value with no plus is compared whole.
            pArr = Split(pKeySQ, "+")

            If pArr(0) = "Ctrl" Then
                rdoL2.Checked = True
            ElseIf pArr(0) = "왼쪽 Alt" Then
                rdoL3.Checked = True
            ElseIf pArr(0) = "억음 악센트 기호" Then
                rdoL4.Checked = True
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim strStr As String = ""
        If rdoL1.Checked = True Then
            strStr = "(없음)"
        ElseIf rdoL2.Checked = True Then
            strStr = "Ctrl+Shift"
        ElseIf rdoL3.Checked = True Then
            strStr = "왼쪽 Alt+Shift"
        Else strStr = "억음 악센트 기호"
        End If
        ' A row must be selected in dgP3, since SelectedRows(0) has nothing to index otherwise.
        frmTab3P1.dgP3.SelectedRows(0).Cells("colValue").Value = strStr

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
