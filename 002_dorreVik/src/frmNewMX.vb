''' <summary>
''' Adds an MX entry to the vdgView row whose idx equals pidx by appending it to that row's host
''' field, and previews the full name as host, a dot and pName while the user types. A blank mail
''' server stops the add with a message, and a blank host is stored as "(상위 폴더와 같음)". After the
''' write it refreshes frmMain's tree selection and clears the row filter.
''' </summary>
Public Class frmNewMX

    Private Sub frmNewMX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmNewMX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = pName & "."
    End Sub

    Private Sub txtHost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHost.TextChanged
        txtName.Text = Trim(txtHost.Text) & "." & pName
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim h As String
        Dim dn As String
        Dim iRank As Integer
        Dim strTemp As String
        Dim ipName As String
        h = Trim(txtHost.Text)
        dn = Trim(txtDName.Text)
        ' Val reads a leading number and yields 0 otherwise, so "10a" gives rank 10 and "x" gives
        ' 0.
        iRank = Val(txtRank.Text)

        If h = "" Then
            h = "(상위 폴더와 같음)"
        End If

        If dn = "" Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgBoxStyle.Critical, "DNS")
            Exit Sub
        End If
        ' host|type|[rank] server, the layout frmEditMX parses.
        strTemp = h & "|MX(메일 교환기)|[" & iRank & "] " & dn

        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            ipName = vdgView(0)("host").ToString
            If ipName <> "" Then
                vdgView(0)("host") = ipName & Chr(18) & strTemp
            Else
                vdgView(0)("host") = strTemp
            End If
            ' Selecting the parent and then the node again makes the tree raise its selection
            ' events for the current node, so whatever handles them runs again with the new record
            ' in place.
            Dim vNode As TreeNode = frmMain.tvLeft.SelectedNode
            frmMain.tvLeft.SelectedNode = vNode.Parent
            frmMain.tvLeft.SelectedNode = vNode
        End If
        vdgView.RowFilter = ""
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
