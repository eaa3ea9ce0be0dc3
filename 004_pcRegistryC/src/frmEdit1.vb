''' <summary>
''' Edits the text data of row pRow in frmMain.lvEx: it loads column 0 as the name and column 2 as
''' the data, and on OK writes the data back and returns DialogResult OK.
''' </summary>
Public Class frmEdit1

    ' 선택된 값의 이름과 데이터
    Private Sub frmEdit1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = frmMain.lvEx.Items(pRow).SubItems(0).Text
        txtData.Text = frmMain.lvEx.Items(pRow).SubItems(2).Text
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        frmMain.lvEx.Items(pRow).SubItems(2).Text = txtData.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
