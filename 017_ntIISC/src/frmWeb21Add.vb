''' <summary>
''' Dialog that collects a name and appends it as a new row to frmMain.lvWeb21. OK is enabled only
''' while the trimmed name is non-blank. On OK, the row is added unless the first column of an
''' existing row already holds the same name. Closing the form disposes it, so each use needs a
''' fresh instance.
''' </summary>
Public Class frmWeb21Add
    Private Sub frmWeb21Add_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmWeb21Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' If the box held text, clearing it raises TextChanged, which runs subTextCheck and
        ' disables OK.
        txtName.Text = ""
    End Sub
    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        subTextCheck()
    End Sub
    Private Sub subTextCheck()
        ' Whitespace-only input counts as empty, so "   " keeps OK disabled.
        If Trim(txtName.Text) <> "" Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim tmpName As String
        Dim i As Integer
        Dim tmpCnt As Integer
        Dim data() As String
        Dim lvwItem As System.Windows.Forms.ListViewItem
        tmpName = Trim(txtName.Text)
        tmpCnt = frmMain.lvWeb21.Items.Count
        If tmpCnt > 0 Then
            For i = 0 To tmpCnt - 1
                ' On a match, the message is shown and the dialog stays open with no row added and
                ' no DialogResult set.
                If frmMain.lvWeb21.Items(i).SubItems(0).Text = tmpName Then
                    MsgBox("이 이름을 가진 기본 문서가 이미 있습니다.", MsgBoxStyle.Critical, "기본 문서 추가")
                    Exit Sub
                End If
            Next
        End If
        data = New String() {tmpName, "로컬"}
        lvwItem = New ListViewItem(data)
        ' This Tag value is what marks the row as one created by this dialog.
        lvwItem.Tag = "new"
        frmMain.lvWeb21.Items.Add(lvwItem)
        ' Setting DialogResult closes the modal dialog, which fires FormClosing and disposes it.
        Me.DialogResult = Windows.Forms.DialogResult.OK

    End Sub
End Class
