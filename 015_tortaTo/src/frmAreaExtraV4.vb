''' <summary>
''' Appends the typed start and end IP addresses to the ip3 and ip4 columns of the vdgView row whose
''' idx equals pidx, keeping both columns as parallel pipe-separated lists.
''' </summary>
Public Class frmAreaExtraV4
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
    Private Sub frmAreaExtraV4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmAreaExtraV4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim x As String
        Dim z As String

        x = Trim(ip1.Text)
        z = Trim(ip2.Text)

        ' Rejects the entry when either box is blank or holds only dots, so an empty dotted IP
        ' field is never stored.
        If Trim(Replace(x, ".", "")) = "" Or Trim(Replace(z, ".", "")) = "" Then
            MsgBox("IP 주소 범위가 전체 범위에 포함되지 않습니다.", vbExclamation)
            Exit Sub
        End If

        vdgView.RowFilter = "idx=" & pidx

        If vdgView.Count > 0 Then
            Dim y As String
            Dim r As String

            y = vdgView.Item(0).Item("ip3").ToString
            r = vdgView.Item(0).Item("ip4").ToString

            ' Joining both columns in one step keeps the nth start paired with the nth end, so "a"
            ' and "b" become "a|x" and "b|z".
            If y <> "" Then
                y = y & "|" & x
                r = r & "|" & z
            Else
                y = x
                r = z
            End If

            vdgView.Item(0).Item("ip3") = y
            vdgView.Item(0).Item("ip4") = r
        End If

        ' Clearing the filter restores the full view whether or not a row matched.
        vdgView.RowFilter = ""
    End Sub
End Class
