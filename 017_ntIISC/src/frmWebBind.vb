''' <summary>
''' Shows the site bindings held in the shared pData string as rows of the lvWebBind list and writes
''' them back to pData when Close is clicked. Add and Edit open frmWebBindAdd modally after setting
''' the shared pModeEdit flag. Delete removes the selected row but never the last one. On Close the
''' rows are joined with "|" between columns and Chr(19) between rows, which is the format Load
''' splits, and DialogResult is set to OK.
''' </summary>
Public Class frmWebBind
    Private Sub frmWebBind_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call Dispose()
    End Sub

    Private Sub frmWebBind_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pData <> "" Then
            Dim li As Integer, items As Integer
            Dim item As ListViewItem
            Dim itemInfo As String = pData
            ' pData holds one row per Chr(19)-separated part, each row's columns split on "|";
            ' "http||80|*|" gives five columns. An empty pData keeps the designer's default http
            ' row.
            Dim itemsInfo As String() = Split(itemInfo, Chr(19))
            Dim itemInfos As String()

            lvWebBind.Items.Clear()
            items = itemsInfo.Length
            For li = 0 To items - 1
                itemInfos = Split(itemsInfo(li), "|")
                item = New ListViewItem(itemInfos)
                lvWebBind.Items.Add(item)
            Next
        End If

        ' With a single row, deleting is blocked so at least one binding always stays.
        If lvWebBind.Items.Count = 1 Then
            btnDel.Enabled = False
        End If
    End Sub

    Private Sub lvWebBind_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvWebBind.SelectedIndexChanged
        ' Both buttons start disabled and are re-enabled only while a row is selected.
        btnEdit.Enabled = False
        btnDel.Enabled = False

        If lvWebBind.Items.Count > 0 Then
            If lvWebBind.SelectedItems.Count > 0 Then
                btnEdit.Enabled = True
                ' Delete stays off with one row, for the same reason as in Load.
                If lvWebBind.Items.Count = 1 Then
                    btnDel.Enabled = False
                Else
                    btnDel.Enabled = True
                End If
            End If
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The shared flag is set before the dialog opens, so the dialog can read it when it is
        ' shown.
        pModeEdit = False
        frmWebBindAdd.ShowDialog(Me)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        pModeEdit = True
        frmWebBindAdd.ShowDialog(Me)
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If lvWebBind.Items.Count > 0 Then
            If lvWebBind.SelectedItems.Count > 0 Then
                Dim iRet As Integer

                ' vbAbortRetryIgnore (2) plus vbOKCancel (1) add up to the Yes/No/Cancel button
                ' set (3), so only a Yes answer removes the row.
                iRet = MsgBox("선택한 바인딩을 제거하시겠습니까?", vbInformation + vbAbortRetryIgnore + vbOKCancel, "사이트 바인딩")
                If iRet = vbYes Then
                    ' Only the first selected row is removed.
                    lvWebBind.SelectedItems(0).Remove()
                    If lvWebBind.Items.Count <= 1 Then
                        btnDel.Enabled = False
                    End If
                End If
            End If
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Dim count As Integer, colCount As Integer
        Dim li As Integer, ci As Integer
        Dim info As String = ""
        Dim liInfo As String = ""

        count = lvWebBind.Items.Count
        If count > 0 Then
            ' The first row's column count is used for every row, so each row is written with the
            ' same number of fields.
            colCount = lvWebBind.Items(0).SubItems.Count

            For li = 0 To count - 1
                liInfo = ""
                For ci = 0 To colCount - 1
                    ' For a row with columns http, "", 80, *, "", this builds "http||80|*||"
                    ' before trimming.
                    liInfo = liInfo & lvWebBind.Items(li).SubItems(ci).Text & "|"
                Next
                ' Drops the trailing "|"; the Chr(19) after the last row is dropped the same way
                ' below.
                liInfo = Strings.Left(liInfo, Len(liInfo) - 1)
                info = info & liInfo & Chr(19)
            Next
            info = Strings.Left(info, Len(info) - 1)
        End If

        ' With no rows, info stays "", so pData is emptied.
        pData = info

        ' Setting DialogResult closes the modal form and reports OK to its caller.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
    End Sub
End Class
