''' <summary>
''' Collects a host name and a target domain for a new alias record and appends it to the "host"
''' field of the row in vdgView whose idx equals pidx. Each entry is stored as host|type|target, and
''' entries in the field are joined with Chr(18). The OK handler refuses the entry when the host is
''' blank, when no row matches, or when any stored entry has the same host or the same non-empty
''' target. Otherwise it saves the entry, re-selects the current frmMain tree node and closes.
''' Typing in the host box updates the name preview and enables OK only for a non-blank host.
''' </summary>
Public Class frmNewCname

    Private Sub frmNewCname_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmNewCname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = pName & "."
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim hVal As String
        Dim rtn As Boolean = False
        Dim ntxt As String
        Dim hst As String = ""
        Dim sVal() As String
        Dim bVal As String
        Dim idx As Integer
        Dim vVal() As String
        ntxt = Trim$(txtHost.Text)  'host
        hVal = Trim$(txtDName.Text)  'domain FQDN
        bVal = "별칭(CNAME)"
        If ntxt = "" Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "별칭(CNAME) 레코드를 이 DNS 이름에 추가할 수 없습니다. DNS 이름에 CNAME 레코드와 " & _
                   "호환되지 않는 레코드가 있습니다.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DNS")
            Exit Sub
        End If
        ' For host "www" and target "srv" this builds "www|" & bVal & "|srv".
        hst = ntxt & "|" & bVal & "|" & hVal

        ' The filter is cleared again before any error message, so the shared view is not left
        ' narrowed.
        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            Dim szHost As String = vdgView.Item(0)("host").ToString
            If szHost <> "" Then
                vVal = Split(szHost, Chr(18))
                For idx = 0 To vVal.Length - 1
                    ' Scanning stops at the first empty entry, so entries after it are never
                    ' compared.
                    If vVal(idx) = "" Then Exit For
                    sVal = Split(vVal(idx), "|")
                    ' A clash on either the host or the target rejects the add, and an empty
                    ' target never counts as a clash.
                    If sVal(0) = ntxt Or (sVal(2) = hVal And hVal <> "") Then
                        rtn = True
                        Exit For
                    End If
                Next
                If rtn = False Then
                    vdgView.Item(0)("host") = szHost & Chr(18) & hst
                End If
            Else
                vdgView.Item(0)("host") = hst
            End If

            If rtn = False Then
                Dim oTmp As TreeNode
                oTmp = frmMain.tvLeft.SelectedNode
                ' Moving the selection to the parent and back makes the tree raise its selection
                ' change again for the same node.
                frmMain.tvLeft.SelectedNode = oTmp.Parent
                frmMain.tvLeft.SelectedNode = oTmp
            End If
        Else
            ' A missing row counts as a failure and shows the same error.
            rtn = True
        End If
        vdgView.RowFilter = ""

        If rtn = True Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "별칭(CNAME) 레코드를 이 DNS 이름에 추가할 수 없습니다. DNS 이름에 CNAME 레코드와 " & _
                   "호환되지 않는 레코드가 있습니다.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "DNS")
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtHost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHost.TextChanged
        txtName.Text = Trim$(txtHost.Text) & "." & pName
        If Trim$(txtHost.Text) = "" Then
            btnOk.Enabled = False
        Else
            btnOk.Enabled = True
        End If
    End Sub
End Class
