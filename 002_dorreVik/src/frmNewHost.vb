''' <summary>
''' Dialog that adds a host (A) record under the item identified by pidx, with pName as the domain
''' suffix. Every edit to txtIP re-validates the address and enables OK only for four dot-separated
''' numbers from 0 to 255. OK builds a pipe-delimited record and appends it to the "host" field of
''' the matching vdgView row, using Chr(18) between records, unless a duplicate is found. On success
''' the tree selection is cycled to refresh it, and the inputs are reset after every attempt.
''' </summary>
Public Class frmNewHost

    Private Sub btnCancel_Click(ByVal sender As System.Object, _
                  ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub frmNewHost_FormClosing(ByVal sender As Object, _
                ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                 Handles MyBase.FormClosing
        ' Disposing on close means this instance cannot be shown again once closed.
        Me.Dispose()
    End Sub

    Private Sub frmNewHost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        txtName.Text = pName & "."

    End Sub

    Private Sub txtIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP.TextChanged

        subIPCheck()

    End Sub

    Private Sub subIPCheck()

        Dim tIP As String
        Dim tmp() As String
        Dim x, y As Integer
        Dim chk As Boolean


        tIP = Trim(txtIP.Text)
        ' chk True means invalid; an empty box counts as invalid, so OK stays disabled.
        chk = (tIP = "")

        If tIP <> "" Then
            tmp = Split(tIP, ".")
            y = tmp.Length
            If y = 4 Then
                For x = 0 To y - 1
                    If Not IsNumeric(tmp(x)) OrElse Val(tmp(x)) < 0 Or Val(tmp(x)) > 255 Then
                        chk = True : Exit For
                    End If

                Next x

            Else
                chk = True

            End If
        End If


        If chk = False Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim nodeChk As Boolean = False
        Dim Data, aHost, name_chk As String
        Dim nH() As String
        Dim bIP, Info As String
        Dim sel As Integer

        Data = ""
        aHost = Trim(txtHost.Text)
        bIP = Trim(txtIP.Text)
        Info = "호스트(A)"

        sel = 0
        If chkPTR.Checked Then sel = 1

        ' A blank host becomes this placeholder, which the duplicate check tests for and the error
        ' message strips out.
        If aHost = "" Then aHost = "(상위 폴더와 같음)"

        Data = aHost & "|" & Info & "|" & bIP & "|" & sel

        ' The filter narrows the view to the one row for pidx; it is cleared afterwards on every
        ' path.
        vdgView.RowFilter = "idx=" & pidx

        If vdgView.Count > 0 Then

            name_chk = vdgView.Item(0)("host").ToString
            If name_chk <> "" Then
                nH = Split(name_chk, Chr(18))

                Dim i As Integer

                For i = 0 To nH.Length - 1
                    ' An empty entry, such as after a trailing Chr(18), ends the scan.
                    If nH(i) = "" Then Exit For
                    Dim zH() As String = Split(nH(i), "|")
                    ' A duplicate is the same name, or a placeholder name with the same IP in the
                    ' third field.
                    If zH(0) = aHost Or (aHost = "(상위 폴더와 같음)" And zH(2) = bIP) Then
                        nodeChk = True
                        Exit For
                    End If

                Next

                If nodeChk = False Then
                    vdgView.Item(0)("host") = name_chk & Chr(18) & Data
                End If
            Else
                vdgView.Item(0)("host") = Data
            End If

            If nodeChk = False Then

                '2013-05-17 부모 nodeSelected의 하위에 추가 하도록 수정
                Dim svnode As TreeNode = frmMain.tvLeft.SelectedNode
                ' Moving to the parent and back makes selection-change handling run again for the
                ' current node.
                frmMain.tvLeft.SelectedNode = svnode.Parent
                frmMain.tvLeft.SelectedNode = svnode

            End If
        Else
            ' With no matching row, the record is not added and the "already exists" message is
            ' shown.
            nodeChk = True
        End If

        vdgView.RowFilter = ""

        If nodeChk = True Then
            MsgBox(Replace(aHost, "(상위 폴더와 같음)", "") & "." & pName & " 호스트 레코드를 만들수 없습니다." & vbNewLine & _
                   "레코드가 이미 존재합니다.", MsgBoxStyle.Critical, "DNS")
        Else
            btnCancel.Text = "완료"
            MsgBox(aHost & " 호스트 레코드를 올바르게 만들었습니다.", MsgBoxStyle.Information, "DNS")
        End If

        subReset()

    End Sub

    Private Sub txtHost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHost.TextChanged
        Dim tss As String = Trim(txtHost.Text)
        txtName.Text = tss & "." & pName
    End Sub

    Private Sub subReset()
        txtHost.Text = ""
        txtName.Text = pName & "."
        txtIP.Text = ""
        ' Clearing txtIP fires TextChanged, which runs subIPCheck; OK is also disabled here
        ' explicitly after it.
        btnOk.Enabled = False
    End Sub

End Class
