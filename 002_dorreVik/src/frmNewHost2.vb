''' <summary>
''' Dialog that adds a host (A) record to the zone row selected by pidx in the shared vdgView. Each
''' edit of the IP box reruns subIPCheck, which enables OK only for a dotted four-part address. On
''' OK, a "name|type|ip|ptr" record is built and checked against the row's existing records, which
''' are separated by Chr(18). If no record has the same name or IP, the new one is appended and the
''' frmMain tree selection is reset to refresh it. Otherwise an error box is shown and the dialog
''' stays open.
''' </summary>
Public Class frmNewHost2
    Private Sub frmNewHost2_FormClosing(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing here means this instance cannot be shown again after it closes.
        Me.Dispose()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmNewHost2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = pName & "."
        txtIP.Text = "0.0.0.0"
    End Sub

    Private Sub txtIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP.TextChanged
        subIPCheck()
    End Sub

    Private Sub subIPCheck()
        Dim i, cnt, iplen As Integer
        Dim ErrChk As Boolean
        Dim pips As String

        pips = Trim(txtIP.Text)
        ErrChk = False

        If pips <> "" Then
            Dim arrIPA() As String = Split(pips, ".")
            iplen = arrIPA.Length

            ' Four dot-separated parts are needed, each numeric with a Val between 0 and 255.
            If iplen = 4 Then '아이피 형식 체크
                For i = 0 To iplen - 1
                    If Not IsNumeric(arrIPA(i)) OrElse Val(arrIPA(i)) < 0 Or Val(arrIPA(i)) > 255 Then
                        ErrChk = True
                        Exit For
                    End If
                Next
            Else
                ErrChk = True
            End If
        Else
            ErrChk = True
        End If
        If ErrChk = False Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim i, j As Integer
        Dim salt, hostnode As String
        Dim vCnt, vCnt2, vCnt3, vCnt4, vCnt5 As Integer
        Dim vHostData, vTitle, vHosts, vHostsNode(), vHostNode() As String
        Dim vHostM, vHostD As String
        Dim vHostPTR As Integer

        Dim pUp, pip As String
        Dim pErr2 As Boolean

        pUp = ""
        pErr2 = False
        vHostM = Trim(txtHost.Text)
        vHostD = Trim(txtIP.Text)

        vTitle = "호스트(A)"
        vHostPTR = 0
        If chkPTR.Checked = True Then vHostPTR = 1


        ' An empty host is stored as this placeholder, which also exempts it from the name
        ' duplicate test below.
        If vHostM = "" Then vHostM = "(상위 폴더와 같음)"
        pUp = vHostM + "|" + vTitle + "|" + vHostD + "|" + CStr(vHostPTR)

        ' This narrows the shared view to the zone's row. The filter is cleared again before any
        ' message is shown.
        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then

            salt = vdgView.Item(0)("host").ToString
            If salt <> "" Then
                vHostsNode = Split(salt, Chr(18))
                For j = 0 To vHostsNode.Length - 1
                    ' The scan stops at the first empty entry.
                    If vHostsNode(j) = "" Then Exit For
                    vHostNode = Split(vHostsNode(j), "|")
                    ' A clash on either the name or the IP rejects the record.
                    If (vHostNode(0) = vHostM And vHostM <> "(상위 폴더와 같음)") Or vHostNode(2) = vHostD Then
                        pErr2 = True
                        Exit For
                    End If
                Next

                If pErr2 = False Then
                    vdgView.Item(0)("host") = salt + Chr(18) + pUp 'vHostsNode 끝자리에 문자열 더하기
                End If
            Else
                vdgView.Item(0)("host") = pUp 'host 빈공간에 문자열 더하기
            End If

            If pErr2 = False Then
                Dim oNode As TreeNode
                oNode = frmMain.tvLeft.SelectedNode
                ' Moving the selection away and back makes the main tree raise its selection
                ' change again.
                frmMain.tvLeft.SelectedNode = oNode.Parent
                frmMain.tvLeft.SelectedNode = oNode
            End If

        Else
            ' A missing zone row is reported with the same "already exists" message.
            pErr2 = True
        End If
        vdgView.RowFilter = ""

        If pErr2 = True Then
            ' The placeholder is removed, so an empty host shows as "." followed by the zone name.
            MsgBox(Replace(vHostM, "(상위 폴더와 같음)", "") & "." & pName & " 호스트 레코드를 만들수 없습니다." & vbCrLf & _
                    "레코드가 이미 존재합니다.", MsgBoxStyle.Critical, "DNS")
        Else
            Me.Close()
        End If

    End Sub

    Private Sub txtHost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHost.TextChanged
        txtName.Text = Trim(txtHost.Text) & "." & pName
    End Sub

    Private Sub subReset()
        txtHost.Text = ""
        txtName.Text = pName & "."
        txtIP.Text = "0.0.0.0"
        btnOk.Enabled = False
    End Sub
End Class
