''' <summary>
''' Edits an MX record chosen in the main form's second-level list. On load, the dialog fills its
''' fields from the selected row, splitting the "[rank] name" column into rank and target. On OK, it
''' rebuilds the entry as "host|type|[rank] name". It writes that entry back into the matching slot
''' of the Chr(18)-separated "host" field of the data row whose idx equals pidx, and also updates
''' the visible list row.
''' </summary>
Public Class frmEditMX

    Private Sub frmEditMX_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmEditMX_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Needs a selected row in lvlevel2, or indexing item 0 fails.
        Dim t As ListViewItem = frmMain.lvlevel2.SelectedItems(0)
        Me.Text = t.SubItems(0).Text
        txtHost.Text = t.SubItems(0).Text
        txtName.Text = t.SubItems(0).Text & "." & pName
        Dim tr As String = t.SubItems(2).Text
        If tr = "" Then
            txtDName.Text = ""
            txtRank.Text = ""
        Else
            ' For "[10] mx1", the text before "]" minus "[" gives rank "10", and the text after it
            ' gives name "mx1".
            txtRank.Text = Trim(Replace(Microsoft.VisualBasic.Left(tr, InStr(tr, "]") - 1), "[", ""))
            txtDName.Text = Trim(Mid(tr, InStr(tr, "]") + 1))
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim s As String
        Dim h As String
        Dim dn As String
        Dim aryTemp() As String
        Dim iRank As Integer
        Dim strTemp As String = ""
        h = Trim(txtHost.Text)
        dn = Trim(txtDName.Text)
        s = "MX(메일 교환기)"
        ' Val gives 0 for empty or non-numeric text, so the rank falls back to 0.
        iRank = Val(txtRank.Text)

        If h = "" Then
            h = "(상위 폴더와 같음)"
        End If

        If dn = "" Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgBoxStyle.Critical, "DNS")
            Exit Sub
        End If
        strTemp = h & "|" & s & "|[" & iRank & "] " & dn

        Dim ipName As String
        ' The filter narrows the view to the current record, so index 0 below is that row.
        vdgView.RowFilter = "idx=" & pidx

        If vdgView.Count > 0 Then
            ipName = vdgView(0)("host").ToString
            If ipName <> "" Then
                aryTemp = Split(ipName, Chr(18))
                Dim lItem As ListViewItem
                lItem = frmMain.lvlevel2.SelectedItems(0)
                If lItem.Tag.ToString <> "" Then
                    lItem.SubItems(2).Text = "[" & iRank & "] " & dn
                    aryTemp = Split(ipName, Chr(18))
                    ' Tag holds a 1-based position, so a Tag of "3" replaces aryTemp(2).
                    aryTemp(Val(lItem.Tag) - 1) = strTemp
                    vdgView(0)("host") = Join(aryTemp, Chr(18))
                End If
            End If
        End If
        ' Clearing the filter restores the full view for other code sharing vdgView.
        vdgView.RowFilter = ""
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
