''' <summary>
''' Edits the router, DNS and WINS values of the vdgView row whose idx equals pidx. Load filters the
''' view to that row and shows "|" lists with commas. OK filters again and writes the boxes back
''' through funList. Both clear RowFilter afterwards, so other code sees the whole table again.
''' Closing disposes the form.
''' </summary>
Public Class frmAreaOption

    Private Sub frmAreaOption_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    '--> pidx 범위 행의 라우터, DNS, WINS 값 ("|"로 구분된 목록은 쉼표로 보여 준다)
    Private Sub frmAreaOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only vdgView(0) is read, so an unknown pidx simply leaves the boxes empty.
        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            txtGateway.Text = Replace(vdgView(0).Item("Gateway").ToString, "|", ", ")
            txtDNSIP.Text = Replace(vdgView(0).Item("DNSIP").ToString, "|", ", ")
            txtDomain.Text = vdgView(0).Item("DNSParent").ToString
            txtWinsIP.Text = Replace(vdgView(0).Item("WinsIP").ToString, "|", ", ")
        End If
        ' Clears the filter so the view shows every row again.
        vdgView.RowFilter = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            vdgView(0).Item("Gateway") = funList(txtGateway.Text)
            vdgView(0).Item("DNSIP") = funList(txtDNSIP.Text)
            vdgView(0).Item("DNSParent") = Trim(txtDomain.Text)
            vdgView(0).Item("WinsIP") = funList(txtWinsIP.Text)
        End If
        vdgView.RowFilter = ""
        Me.Close()
    End Sub

    Private Function funList(ByVal vText As String) As String
        Return Replace(Replace(vText, " ", ""), ",", "|")
    End Function
End Class
