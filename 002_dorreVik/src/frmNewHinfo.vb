''' <summary>
''' Builds a DNS HINFO entry of the form "host|HINFO(호스트 정보)|CPU, OS" and adds it to the "host"
''' column of the row in modName.vdgView whose idx equals modName.pidx. Stored entries in that
''' column are joined by Chr(18). A new entry is refused if its host name or its CPU/OS text matches
''' an existing entry, and a blank host becomes "(상위 폴더와 같음)". After a successful add, the tree's
''' current node is selected again.
''' </summary>
Public Class frmNewHinfo

    Private Sub frmNewHinfo_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmNewHinfo_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtName.Text = modName.pName & "."
        btnOk.Enabled = True
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtHost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHost.TextChanged
        txtName.Text = Trim(txtHost.Text) & "." & modName.pName
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        'HINFO(호스트 정보)

        Dim names As String
        Dim dupli As Boolean = False
        Dim vstrArr() As String
        Dim vstrArrName As String
        Dim vCnt As Integer
        Dim vstr As String = ""
        Dim vstrArrS As String
        Dim ivalue As String

        names = Trim(txtHost.Text)
        vstrArrName = Trim(txtCPU.Text)
        vstrArrS = Trim(txtOS.Text)

        ivalue = "HINFO(호스트 정보)"

        If names = "" Then
            names = "(상위 폴더와 같음)"
        End If

        vstr = names & "|" & ivalue & "|" & vstrArrName & ", " & vstrArrS

        ' The filter narrows the view to the current record row, and it is cleared again after the
        ' check.
        modName.vdgView.RowFilter = "idx=" & modName.pidx
        If modName.vdgView.Count > 0 Then
            ivalue = modName.vdgView(0)("host").ToString()
            '중복된 Host 네임 체크
            If Not ivalue = "" Then     'Host 값이 있을경우
                ' Entries are split on Chr(18), and the scan stops at the first empty entry.
                vstrArr = Split(ivalue, Chr(18))
                For vCnt = 0 To UBound(vstrArr)
                    If vstrArr(vCnt) = "" Then Exit For
                    ' Field 0 is the host name and field 2 is "CPU, OS", the same layout as vstr.
                    Dim vstrArrV() As String = Split(vstrArr(vCnt), "|")
                    'Host이 같고 host이 (상위 폴더와 같음)아니면 중복
                    'CPU, OS가 같으면 중복
                    If (vstrArrV(0) = names And names <> "(상위 폴더와 같음)") Or vstrArrV(2) = vstrArrName & ", " & vstrArrS Then
                        dupli = True
                        Exit For
                    End If
                Next
                If Not dupli Then
                    modName.vdgView(0)("host") = (ivalue & Chr(18) & vstr)
                End If
            Else        'Host 빈칸이면
                modName.vdgView(0)("host") = vstr
            End If
            If Not dupli Then
                Dim tmpNode As TreeNode
                ' Selecting the parent and then the node again makes the tree change its selection
                ' twice for the same node.
                tmpNode = frmMain.tvLeft.SelectedNode
                frmMain.tvLeft.SelectedNode = tmpNode.Parent
                frmMain.tvLeft.SelectedNode = tmpNode
            End If
        Else
            ' If no row has this idx, it is reported the same way as a duplicate.
            dupli = True
        End If
        modName.vdgView.RowFilter = ""
        If dupli Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgBoxStyle.Critical, "DNS")
        Else
            Me.Close()
        End If
    End Sub
End Class
