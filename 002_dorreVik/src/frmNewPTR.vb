''' <summary>
''' Builds a reverse-lookup (PTR) record name from the host part typed by the user and appends the
''' record to the "host" column of the vdgView row whose idx equals pidx. On load it reads that
''' row's IP and IP4 values to choose between in-addr.arpa and ip6.arpa, and fills lblHost and
''' txtName. Each edit of txtHost rebuilds txtName, and OK rejects a duplicate name before storing
''' the record. Load and OK filter vdgView to that row and clear RowFilter again before returning.
''' </summary>
Public Class frmNewPTR
    Dim vIPR() As String
    Dim vAddr As String = "in-addr.arpa"
    ''' <summary>
    ''' Zero selects the IPv4 path; any nonzero IP4 value selects the ip6.arpa path.
    ''' </summary>
    Dim vIP4 As Integer

    Private Sub frmNewPTR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmNewPTR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vIP As String

        vIP4 = 0
        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            vIP = vdgView.Item(0).Item("IP").ToString
            vIP4 = Val(vdgView.Item(0).Item("IP4").ToString)
            If vIP4 = 0 Then
                vAddr = "in-addr.arpa"
                lblHost.Text = vIP
                ' Drops the last character of IP and reverses the octets, so "192.168.1." becomes
                ' "1.168.192.in-addr.arpa".
                vIPR = Split(Microsoft.VisualBasic.Left(vIP, Len(vIP) - 1), ".")
                Array.Reverse(vIPR)
                txtName.Text = Join(vIPR, ".") & "." & vAddr
            Else
                vAddr = "ip6.arpa"
                lblHost.Text = vIP
                txtName.Text = pName
            End If
        End If
        vdgView.RowFilter = ""
        txtHost.Focus()
    End Sub

    Private Sub txtHost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHost.TextChanged
        Dim vIP As String
        Dim vIPR() As String

        Dim vN6 As String
        Dim vH6 As String
        Dim vP6 As String
        Dim i As Integer

        vP6 = ""
        If vIP4 = 0 Then
            ' With lblHost "192.168.1." and host "5", the name becomes "5.1.168.192.in-addr.arpa".
            vIP = lblHost.Text & Trim(txtHost.Text)
            vIPR = Split(vIP, ".")
            Array.Reverse(vIPR)
            txtName.Text = Join(vIPR, ".") & "." & vAddr
        Else
            vN6 = Replace(pName, vAddr, "")
            vH6 = Trim(txtHost.Text)
            If Not vH6 = "" Then
                vP6 = ""
                If Len(vH6) > 1 Then
                    ' Writes the host characters in reverse order, each followed by a dot, so "ab"
                    ' gives "b.a." in front of pName.
                    For i = Len(vH6) - 1 To 0 Step -1
                        vP6 = vP6 & Mid(vH6, i + 1, 1) & "."
                    Next
                Else
                    vP6 = vH6 & "."
                End If
                txtName.Text = vP6 & pName
            Else
                txtName.Text = pName
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vH, vT As String
        Dim vB As Boolean = False

        Dim vNo As String
        Dim vT1 As String
        Dim vR() As String
        Dim vR1() As String

        Dim vNode As TreeNode

        Dim vStr As String = ""

        vH = Trim(txtHost.Text)
        vT = Trim(txtDName.Text)
        vT1 = "PTR(포인터)"
        ' A blank host is rejected before vdgView is filtered or changed.
        If vH = "" Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgBoxStyle.Critical, "DNS")
            Exit Sub
        End If

        vStr = vH & "|" & vT1 & "|" & vT

        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            vNo = vdgView.Item(0).Item("host").ToString
            If Not vNo = "" Then
                ' Records are separated by Chr(18), and each one has the form name|type|data; the
                ' scan stops at the first empty entry.
                vR = Split(vNo, Chr(18))
                For i As Integer = 0 To vR.Length - 1
                    If vR(i) = "" Then Exit For
                    vR1 = Split(vR(i), "|")
                    ' A matching name counts as a duplicate unless it is the "(상위 폴더와 같음)" marker.
                    If vR1(0) = vH And vH <> "(상위 폴더와 같음)" Then
                        vB = True
                        Exit For
                    End If
                Next

                If vB = False Then
                    vdgView.Item(0).Item("host") = vNo & Chr(18) & vStr
                End If
            Else
                vdgView.Item(0).Item("host") = vStr
            End If

            If vB = False Then
                ' Selecting the parent and then the node again makes frmMain.tvLeft re-raise
                ' selection for the current node after the row changes.
                vNode = frmMain.tvLeft.SelectedNode
                frmMain.tvLeft.SelectedNode = vNode.Parent
                frmMain.tvLeft.SelectedNode = vNode
            End If
        Else
            ' When no row matches pidx, the same error message is shown.
            vB = True
        End If
        vdgView.RowFilter = ""

        If vB Then
            MsgBox("새 레코드를 만들 수 없습니다." & vbCrLf & "이름이 잘못되었습니다.", MsgBoxStyle.Critical, "DNS")
        Else
            Me.Close()
        End If
    End Sub

End Class
