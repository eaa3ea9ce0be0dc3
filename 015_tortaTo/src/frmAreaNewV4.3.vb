' Collects the values entered on this form for a new DHCP v4 scope, writes them as one row of
' vdgView.Table, and adds a matching scope branch to frmMain.tvLeft. Several list boxes are edited
' through Add/Del/Up/Down handlers; subDHCPAdd then reads them in their shown order and joins each
' into a "|"-separated string. The scope node's Name is the new row's index, and its four child
' nodes use that index plus a suffix, which ties the tree entries to their table row. Changing
' nupdownStep3 rewrites ipSubNet with the matching dotted mask.
Partial Public Class frmAreaNewV4
    Inherits System.Windows.Forms.Form

    'DHCP 범위 추가
    Private Sub subDHCPAdd()
        Dim i As Integer
        Dim lintI As Integer
        Dim strNewText As String
        Dim strStdNo As String

        '변수
        Dim strIP1 As String    '시작 IP
        Dim strIP2 As String    '종료 IP
        Dim strTemp As String
        Dim strIP3 As String    '제외 IP 시작
        Dim strIP4 As String    '제외 IP 종료
        Dim strStep7 As String
        Dim strStep8 As String
        Dim strStep9 As String

        Dim nodThis As TreeNode
        Dim nodRoot As TreeNode
        Dim nodPool As TreeNode
        Dim strState As String
        Dim strPart As String

        '범위 시작 IP, 끝 IP
        strIP1 = Trim(ipStart.Text)
        strIP2 = Trim(ipEnd.Text)

        '제외 IP 시작, 끝 IP
        strIP3 = ""
        strIP4 = ""

        ' Each lstStep4IP entry is either a range written as "<start> 에서 <end> 까지" or a single "주소
        ' <ip>" entry. Both become a start/end pair, so strIP3 and strIP4 always hold the same
        ' number of "|"-separated items, matched by position.
        strTemp = ""
        ' The trailing "|" is cut only inside this If, so an empty exclusion list leaves both
        ' strIP3 and strIP4 as "".
        If lstStep4IP.Items.Count > 0 Then
            For i = 0 To lstStep4IP.Items.Count - 1
                strTemp = lstStep4IP.Items(i)
                '범위 제외 IP이면
                If InStr(strTemp, "에서") > 0 Then
                    strIP3 = strIP3 & Trim(Strings.Left(strTemp, InStr(strTemp, "에서") - 1)) & "|"
                    strIP4 = strIP4 & Trim(Mid(strTemp, InStr(strTemp, "에서")).Replace("에서", "").Replace("까지", "")) & "|"

                        '개별 제외 IP이면
                Else
                    strIP3 = strIP3 & Trim(Replace(strTemp, "주소", "")) & "|"
                    strIP4 = strIP4 & Trim(Replace(strTemp, "주소", "")) & "|"
                End If
            Next

            'Left()는 사용하면 마지막 문자열을 잘라주는 용도로 사용된다.
            strIP3 = Strings.Left(strIP3, Len(strIP3) - 1)
            strIP4 = Strings.Left(strIP4, Len(strIP4) - 1)
        End If

        '기본 게이트웨이
        strStep7 = ""
        ' The same join-then-drop-last-"|" pattern is used for lstStep7, lstStep8 and lstStep9.
        ' The results go to the Gateway, DNSIP and WinsIP columns, with items kept in list order;
        ' for example, two items give "a|b".
        If lstStep7.Items.Count > 0 Then
            For i = 0 To lstStep7.Items.Count - 1
                strStep7 = strStep7 & lstStep7.Items.Item(i) & "|"
            Next
            strStep7 = Strings.Left(strStep7, Len(strStep7) - 1)
        End If

        '기본 도메인 주소
        strStep8 = ""
        If lstStep8.Items.Count > 0 Then
            For i = 0 To lstStep8.Items.Count - 1
                strStep8 = strStep8 & lstStep8.Items.Item(i) & "|"
            Next
            strStep8 = Strings.Left(strStep8, Len(strStep8) - 1)
        End If

        '기본 WINS 주소
        strStep9 = ""
        If lstStep9.Items.Count > 0 Then
            For i = 0 To lstStep9.Items.Count - 1
                strStep9 = strStep9 & lstStep9.Items.Item(i) & "|"
            Next
            strStep9 = Strings.Left(strStep9, Len(strStep9) - 1)
        End If

        '예약 포함 상태
        strState = "비활성"
        ' State becomes "활성" only when rdoStep6A and rdoStep10A are both checked; any other
        ' combination leaves "비활성".
        If rdoStep6A.Checked = True Then
            If rdoStep10A.Checked = True Then
                strState = "활성"
            End If
        End If

        strPart = "v4"

        vdgView.Table.Rows.Add()
        ' The new row is the last one, so its index is Count - 1. For example, after the add, 3
        ' rows means the new row sits at index 2.
        lintI = vdgView.Table.Rows.Count

        ' idx matches the row's position at insert time, and the same number becomes the tree node
        ' Name below.
        vdgView.Table.Rows(lintI - 1).Item("idx") = lintI - 1
        '트리뷰 그룹번호 설정 
        vdgView.Table.Rows(lintI - 1).Item("Part") = strPart

        'DataTable Insert
        vdgView.Table.Rows(lintI - 1).Item("Kind") = "범위"
        vdgView.Table.Rows(lintI - 1).Item("Name") = Trim(txtStep2Name.Text)
        vdgView.Table.Rows(lintI - 1).Item("Help") = Trim(txtStep2Help.Text)

        '범위 IP1
        vdgView.Table.Rows(lintI - 1).Item("IP1") = strIP1

        '범위 IP2
        vdgView.Table.Rows(lintI - 1).Item("IP2") = strIP2

        '제외 IP1
        vdgView.Table.Rows(lintI - 1).Item("IP3") = strIP3

        '제외 IP2
        vdgView.Table.Rows(lintI - 1).Item("IP4") = strIP4

        'IP 길이, 서브넷 마스크, 서브넷 마스크 길이
        vdgView.Table.Rows(lintI - 1).Item("IPLen") = Val(nupdownStep3.Value)

        ' IPLen comes from nupdownStep3, the control that drives ipSubNet, while SubnetLen is read
        ' separately from nupdownStep4.
        vdgView.Table.Rows(lintI - 1).Item("Subnet") = Trim(ipSubNet.Text)
        vdgView.Table.Rows(lintI - 1).Item("SubnetLen") = Val(nupdownStep4.Value)

        '임대 기간
        vdgView.Table.Rows(lintI - 1).Item("Datelent") = nupdownStep5A.Value & "|" & nupdownStep5B.Value & "|" & nupdownStep5C.Value

        '기본 게이트웨이
        vdgView.Table.Rows(lintI - 1).Item("Gateway") = strStep7

        '기본 도메인, IP
        vdgView.Table.Rows(lintI - 1).Item("DNSParent") = Trim(txtStep8Domain.Text)
        '기본 서버, 서버IP
        vdgView.Table.Rows(lintI - 1).Item("DNSServer") = Trim(txtStep8Server.Text)
        vdgView.Table.Rows(lintI - 1).Item("DNSIP") = strStep8

        '기본 WINS, WINSIP
        vdgView.Table.Rows(lintI - 1).Item("WinsServer") = Trim(txtStep9Server.Text)
        vdgView.Table.Rows(lintI - 1).Item("WinsIP") = strStep9

        '예약 포함상태
        vdgView.Table.Rows(lintI - 1).Item("State") = strState

        ' value1 to value4 are set to empty strings rather than left unset.
        vdgView.Table.Rows(lintI - 1).Item("value1") = ""
        vdgView.Table.Rows(lintI - 1).Item("value2") = ""
        vdgView.Table.Rows(lintI - 1).Item("value3") = ""
        vdgView.Table.Rows(lintI - 1).Item("value4") = ""

        '표준번호 설정
        strStdNo = Trim(Str(lintI - 1))

        '범위 트리뷰 리스트 문자열 설정
        strNewText = "범위 [" & strIP1 & "] " & Trim(txtStep2Name.Text)

        '------------------------------------------------------------------------------------------
        'XP 트리뷰 추가
        '------------------------------------------------------------------------------------------
        '범위 신규 트리뷰 추가
        nodRoot = New TreeNode(strNewText, 8, 8)

        ' Str puts a leading space before a non-negative number, which is why strStdNo is trimmed.
        ' Row index 2 therefore gives Name "2" and child names like "2_예약".
        nodRoot.Name = strStdNo
        nodRoot.Tag = strPart

        '루트 추가
        nodThis = frmMain.tvLeft.Nodes(0).Nodes(0).Nodes(0)
        ' Inserting at position 0 places the newest scope first under this parent node. The fixed
        ' three-level path assumes the main tree already has that depth.
        nodThis.Nodes.Insert(0, nodRoot)

        '--------------------------------------------------------
        '범위 전위 [  1] 종속 - 주소 풀
        nodPool = New TreeNode("주소 풀", 9, 9)

        nodPool.Name = strStdNo & "_주소 풀"
        ' The pool node's Tag holds the range and the exclusion lists as four "|"-joined fields.
        ' Since strIP3 and strIP4 are themselves "|"-joined, the Tag splits into more than four
        ' parts whenever there is more than one exclusion.
        nodPool.Tag = strIP1 & "|" & strIP2 & "|" & strIP3 & "|" & strIP4

        '주소 풀 추가
        nodRoot.Nodes.Add(nodPool)

        '--------------------------------------------------------
        '범위 전위 [  2] 종속 - 주소 임대
        nodPool = New TreeNode("주소 임대", 10, 10)

        nodPool.Name = strStdNo & "_주소 임대"
        ' The lease, reservation and option child nodes each carry only strPart ("v4") as their
        ' Tag.
        nodPool.Tag = strPart

        '주소 임대 추가
        nodRoot.Nodes.Add(nodPool)


        '--------------------------------------------------------
        '범위 전위 [  3] 종속 - 예약
        nodPool = New TreeNode("예약", 11, 11)

        nodPool.Name = strStdNo & "_예약"
        nodPool.Tag = strPart

        '예약 추가
        nodRoot.Nodes.Add(nodPool)

        '--------------------------------------------------------
        '범위 전위 [  4] 종속 - 범위 옵션
        nodPool = New TreeNode("범위 옵션", 12, 12)

        nodPool.Name = strStdNo & "_범위 옵션"
        nodPool.Tag = strPart

        '옵션 추가
        nodRoot.Nodes.Add(nodPool)


    End Sub

    '기본 게이트웨이 추가
    Private Sub btnStep8Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep8Add.Click
        Dim strText As String

        ' Stripping the dots rejects an address box that holds no digits, so nothing is added for
        ' an empty entry.
        If Trim(Replace(ipStep8.Text, ".", "")) = "" Then Exit Sub


        strText = Trim(ipStep8.Text)
        lstStep8.Items.Add(strText)
        ' Selecting the new last item raises lstStep8_SelectedIndexChanged. With more than one
        ' item, Up is enabled because the selection is not at index 0; Down is left as it was.
        lstStep8.SelectedIndex = lstStep8.Items.Count - 1

        ipStep8.Text = ""
        btnStep8Del.Enabled = True

        If lstStep8.Items.Count = 1 Then
            btnStep8Down.Enabled = False
            btnStep8Up.Enabled = False
        Else
            btnStep8Up.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' With two or more items this handler only enables Up or Down and never disables them; the
    ''' move handlers turn a button off when the selection reaches an end. With one item or none,
    ''' both are disabled.
    ''' </summary>
    Private Sub lstStep8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstStep8.SelectedIndexChanged
        '아이템이 2건이면

        If lstStep8.Items.Count > 1 Then
            If lstStep8.SelectedIndex > 0 Then
                btnStep8Up.Enabled = True
            End If
            If lstStep8.SelectedIndex < lstStep8.Items.Count - 1 Then
                btnStep8Down.Enabled = True
            End If
        Else
            btnStep8Up.Enabled = False
            btnStep8Down.Enabled = False
        End If
    End Sub

    Private Sub btnStep8Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep8Del.Click
        If lstStep8.Items.Count <= 0 Then Exit Sub
        If lstStep8.SelectedIndex < 0 Then Exit Sub
        ' After removal the last remaining item is selected, which re-runs the
        ' SelectedIndexChanged button logic. When the list is empty, all three buttons are
        ' switched off instead.
        lstStep8.Items.RemoveAt(lstStep8.SelectedIndex)

        If lstStep8.Items.Count > 0 Then
            lstStep8.SelectedIndex = lstStep8.Items.Count - 1
        Else
            btnStep8Del.Enabled = False
            btnStep8Down.Enabled = False
            btnStep8Up.Enabled = False
        End If
    End Sub

    Private Sub btnStep8Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep8Up.Click
        Dim lintI As Integer
        Dim strText As String

        '아이템이 여러개이면
        If lstStep8.Items.Count > 0 Then
            '선택한 아이템이 1개 이상이면
            If lstStep8.SelectedIndex > 0 Then
                ' The item is moved by removing it and reinserting it one slot earlier, then
                ' reselecting it so the highlight follows the item.
                lintI = lstStep8.SelectedIndex
                strText = lstStep8.Items(lintI)
                lstStep8.Items.RemoveAt(lintI)

                lstStep8.Items.Insert(lintI - 1, strText)
                lstStep8.SelectedIndex = lintI - 1

                '방금 위로 올린 아이템의 인덱스가 0이면 더이상 위로는 올리지 못한다.
                If lintI - 1 = 0 Then btnStep8Up.Enabled = False

            End If
        End If
    End Sub

    Private Sub btnStep8Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep8Down.Click
        Dim lintI As Integer
        Dim lintMaxCount As Integer
        Dim strText As String


        '전체 아이템 수
        lintMaxCount = lstStep8.Items.Count

        If lstStep8.Items.Count > 0 Then

            '선택한 아이템 번호가 전체 아이템 수 -1 보다 작으면ㄴ
            If lstStep8.SelectedIndex < lintMaxCount - 1 Then
                ' For example, with 3 items and index 1 selected, the item moves to index 2, which
                ' equals 3 - 1, so Down is disabled. The count is read before the remove and
                ' insert, and it is unchanged by the move.
                lintI = lstStep8.SelectedIndex
                strText = lstStep8.Items(lintI)
                lstStep8.Items.RemoveAt(lintI)

                lstStep8.Items.Insert(lintI + 1, strText)
                lstStep8.SelectedIndex = lintI + 1

                '방금 아래로 내린 아이템이 제일 마지막 아이템이면
                If (lintI + 1) = (lintMaxCount - 1) Then btnStep8Down.Enabled = False

            End If
        End If
    End Sub

    '기본 WINS 서버 추가
    Private Sub btnStep9Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep9Add.Click
        Dim strText As String

        ' The WINS list handlers repeat the lstStep8 add, select, delete and move logic exactly,
        ' acting on lstStep9 and its buttons.
        If Trim(Replace(ipStep9.Text, ".", "")) = "" Then Exit Sub

        strText = Trim(ipStep9.Text)
        lstStep9.Items.Add(strText)
        lstStep9.SelectedIndex = lstStep9.Items.Count - 1

        ipStep9.Text = ""
        btnStep9Del.Enabled = True

        If lstStep9.Items.Count = 1 Then
            btnStep9Down.Enabled = False
            btnStep9Up.Enabled = False
        Else
            btnStep9Up.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' As with lstStep8, a multi-item list only gains enabled Up/Down buttons here; a list of one
    ''' item or none disables both.
    ''' </summary>
    Private Sub lstStep9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstStep9.SelectedIndexChanged
        '아이템이 2건이면
        If lstStep9.Items.Count > 1 Then
            If lstStep9.SelectedIndex > 0 Then
                btnStep9Up.Enabled = True
            End If
            If lstStep9.SelectedIndex < lstStep9.Items.Count - 1 Then
                btnStep9Down.Enabled = True
            End If
        Else
            btnStep9Up.Enabled = False
            btnStep9Down.Enabled = False
        End If
    End Sub

    Private Sub btnStep9Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep9Del.Click
        If lstStep9.Items.Count <= 0 Then Exit Sub
        If lstStep9.SelectedIndex < 0 Then Exit Sub
        ' After the remove, the last item is reselected, or every button is disabled when nothing
        ' is left.
        lstStep9.Items.RemoveAt(lstStep9.SelectedIndex)

        If lstStep9.Items.Count > 0 Then
            lstStep9.SelectedIndex = lstStep9.Items.Count - 1
        Else
            btnStep9Del.Enabled = False
            btnStep9Down.Enabled = False
            btnStep9Up.Enabled = False
        End If
    End Sub

    Private Sub btnStep9Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep9Up.Click
        Dim lintI As Integer
        Dim strText As String

        '아이템이 여러개이면
        If lstStep9.Items.Count > 0 Then
            '선택한 아이템이 1개 이상이면
            If lstStep9.SelectedIndex > 0 Then
                ' The selected entry is swapped upward by a remove and reinsert, and Up turns off
                ' once it reaches index 0.
                lintI = lstStep9.SelectedIndex
                strText = lstStep9.Items(lintI)
                lstStep9.Items.RemoveAt(lintI)

                lstStep9.Items.Insert(lintI - 1, strText)
                lstStep9.SelectedIndex = lintI - 1

                '방금 위로 올린 아이템의 인덱스가 0이면 더이상 위로는 올리지 못한다.
                If lintI - 1 = 0 Then btnStep9Up.Enabled = False

            End If
        End If
    End Sub

    Private Sub btnStep9Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep9Down.Click
        Dim lintI As Integer
        Dim lintMaxCount As Integer
        Dim strText As String

        '전체 아이템 수
        lintMaxCount = lstStep9.Items.Count

        If lstStep9.Items.Count > 0 Then

            '선택한 아이템 번호가 전체 아이템 수 -1 보다 작으면ㄴ
            If lstStep9.SelectedIndex < lintMaxCount - 1 Then
                ' The count is captured before the remove and insert, so the last-position test
                ' compares against the list's real size.
                lintI = lstStep9.SelectedIndex
                strText = lstStep9.Items(lintI)
                lstStep9.Items.RemoveAt(lintI)

                lstStep9.Items.Insert(lintI + 1, strText)
                lstStep9.SelectedIndex = lintI + 1

                '방금 아래로 내린 아이템이 제일 마지막 아이템이면
                If (lintI + 1) = (lintMaxCount - 1) Then btnStep9Down.Enabled = False

            End If
        End If
    End Sub

    '서브넷 길이가 바뀌면 서브넷 마스크에 자동으로 반영
    Private Sub nupdownStep3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nupdownStep3.ValueChanged
        Dim lintSize As Integer
        Dim strMask As String

        lintSize = Convert.ToInt32(nupdownStep3.Value)
        strMask = ""

        Select Case lintSize
            Case 31
                strMask = "255.255.255.254"
            Case 30
                strMask = "255.255.255.252"
            Case 29
                strMask = "255.255.255.248"
            Case 28
                strMask = "255.255.255.240"
            Case 27
                strMask = "255.255.255.224"
            Case 26
                strMask = "255.255.255.192"
            Case 25
                strMask = "255.255.255.128"
            Case 24
                strMask = "255.255.255.0"
            Case 23
                strMask = "255.255.254.0"
            Case 22
                strMask = "255.255.252.0"
            Case 21
                strMask = "255.255.248.0"
            Case 20
                strMask = "255.255.240.0"
            Case 19
                strMask = "255.255.224.0"
            Case 18
                strMask = "255.255.192.0"
            Case 17
                strMask = "255.255.128.0"
            Case 16
                strMask = "255.255.0.0"
            Case 15
                strMask = "255.254.0.0"
            Case 14
                strMask = "255.252.0.0"
            Case 13
                strMask = "255.248.0.0"
            Case 12
                strMask = "255.240.0.0"
            Case 11
                strMask = "255.224.0.0"
            Case 10
                strMask = "255.192.0.0"
            Case 9
                strMask = "255.128.0.0"
            Case 8
                strMask = "255.0.0.0"
            Case 7
                strMask = "254.0.0.0"
            Case 6
                strMask = "252.0.0.0"
            Case 5
                strMask = "248.0.0.0"
            Case 4
                strMask = "240.0.0.0"
            Case 3
                strMask = "224.0.0.0"
            Case 2
                strMask = "192.0.0.0"
            Case 1
                strMask = "128.0.0.0"
            ' Any value outside 1–31, such as 0 or 32, falls through to the /1 mask 128.0.0.0.
            Case Else
                strMask = "128.0.0.0"
        End Select

        ipSubNet.Text = strMask
    End Sub
End Class
