''' <summary>
''' Edits a site's FTP bindings in a list view, reading them from and writing them back to the
''' shared pData string. Load splits pData into rows of kind, host, port and IP. Add and edit both
''' build their row through funBind, which turns down a host, port and IP combination already used
''' by another row. Close joins the rows back in the same format and returns OK.
''' </summary>
Public Class frmFTPBind

    Private Sub frmFTPBind_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    'pData: 바인딩(종류|호스트|포트|IP)을 Chr(19)로 이은 값
    Private Sub frmFTPBind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        comIP.SelectedIndex = 0
        ' When pData is empty the list is not cleared, so it keeps whatever rows it already holds.
        If pData <> "" Then
            lvFTPBind.Items.Clear()
            ' Each Chr(19)-separated entry becomes one row, and its "|" fields fill the columns in
            ' order. For example, "ftp|h1|21|*" gives kind ftp, host h1, port 21 and IP *.
            For Each vBind As String In Split(pData, Chr(19))
                lvFTPBind.Items.Add(New ListViewItem(Split(vBind, "|")))
            Next
        End If
    End Sub

    Private Sub lvFTPBind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvFTPBind.SelectedIndexChanged
        btnEdit.Enabled = (lvFTPBind.SelectedItems.Count > 0)
        ' Delete needs at least two rows, so the last binding can never be removed.
        btnDel.Enabled = (lvFTPBind.SelectedItems.Count > 0 And lvFTPBind.Items.Count > 1)
        If lvFTPBind.SelectedItems.Count > 0 Then
            txtHost.Text = lvFTPBind.SelectedItems(0).SubItems(1).Text
            txtPort.Text = lvFTPBind.SelectedItems(0).SubItems(2).Text
            If lvFTPBind.SelectedItems(0).SubItems(3).Text = "*" Then
                comIP.SelectedIndex = 0
            Else
                comIP.Text = lvFTPBind.SelectedItems(0).SubItems(3).Text
            End If
        End If
    End Sub

    '입력란의 바인딩; 편집하는 항목(vEdit) 말고 같은 IP, 포트, 호스트 이름의 바인딩이 있으면 Nothing
    Private Function funBind(ByVal vEdit As ListViewItem) As String()
        Dim vIP As String = comIP.Text
        If vIP = "지정하지 않은 모든 IP" Then vIP = "*"
        ' The host is trimmed and the port goes through Val. So " 0021" becomes "21", "21x"
        ' becomes "21", and "abc" becomes "0". The kind is always "ftp".
        Dim vBind() As String = {"ftp", Trim(txtHost.Text), CStr(Val(txtPort.Text)), vIP}
        For Each vItem As ListViewItem In lvFTPBind.Items
            ' Leaving out vEdit lets an unchanged row be saved again. Matching is exact and
            ' case-sensitive on host, port and IP.
            If vItem IsNot vEdit And vItem.SubItems(1).Text = vBind(1) And vItem.SubItems(2).Text = vBind(2) And vItem.SubItems(3).Text = vBind(3) Then
                MsgBox("이 사이트에 이 IP 주소, 포트 및 호스트 이름 조합을 사용하는 바인딩이 이미 있습니다. 고유한 바인딩을 지정하십시오.", MsgBoxStyle.Exclamation, "사이트 바인딩")
                Return Nothing
            End If
        Next
        Return vBind
    End Function

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Passing Nothing means every existing row counts against duplicates.
        Dim vBind() As String = funBind(Nothing)
        If Not IsNothing(vBind) Then lvFTPBind.Items.Add(New ListViewItem(vBind))
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If lvFTPBind.SelectedItems.Count < 1 Then Exit Sub
        Dim vBind() As String = funBind(lvFTPBind.SelectedItems(0))
        If IsNothing(vBind) Then Exit Sub
        ' Only columns 1 to 3 change; the kind in column 0 stays as it was.
        For i As Integer = 1 To 3
            lvFTPBind.SelectedItems(0).SubItems(i).Text = vBind(i)
        Next
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If lvFTPBind.SelectedItems.Count < 1 Then Exit Sub
        ' vbAbortRetryIgnore (2) plus vbOKCancel (1) gives 3, which is the Yes/No/Cancel buttons.
        ' vbInformation adds the icon. Only Yes removes the row.
        If MsgBox("선택한 바인딩을 제거하시겠습니까?", vbInformation + vbAbortRetryIgnore + vbOKCancel, "사이트 바인딩") = vbYes Then
            lvFTPBind.SelectedItems(0).Remove()
            ' The removed row was the selection, so nothing is selected any more.
            btnDel.Enabled = False
            btnEdit.Enabled = False
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim vInfo As String = ""
        For Each vItem As ListViewItem In lvFTPBind.Items
            ' The separator goes only between entries, so there is no trailing Chr(19); this is
            ' exactly what Load splits. An empty list gives "".
            If vInfo <> "" Then vInfo &= Chr(19)
            vInfo &= vItem.SubItems(0).Text & "|" & vItem.SubItems(1).Text & "|" & vItem.SubItems(2).Text & "|" & vItem.SubItems(3).Text
        Next
        pData = vInfo
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
