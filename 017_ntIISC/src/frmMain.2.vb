' Keeps the IIS-style site configuration in one DataTable, reached through vdgView. Each site is
' one row with part 'web' or 'ftp' and an empty name, followed by one feature row per entry in
' that site's feature name list. subWebSiteAdd and subFTPSiteAdd append such a block and a tree
' node under tvLeft.Nodes(0).Nodes(1), marking the site as conflicting when its binding matches
' another site's. subSiteList fills lvSite from the site rows, and subItemSaveWeb turns the active
' feature panel's controls into a delimited string and, once the user agrees, stores it in that
' feature row's value1. Every method that narrows vdgView.RowFilter sets it back to an empty
' string before it returns, so other code sees the whole table.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shared view over the configuration table; methods change RowFilter only for a while and
    ''' index rows through vdgView.Table, so the row positions, which equal the idx column, stay
    ''' fixed.
    ''' </summary>
    Private vdgView As DataView

    ''' <summary>
    ''' State of the feature panel that is open: the idx of its feature row, the serialized value it
    ''' held when loaded, which subItemSaveWeb compares against, and the panel number that picks the
    ''' serialization branch.
    ''' </summary>
    Private vActiveidx As Integer
    Private vActiveValue As String
    Private vActiveSel As Integer

    ''' <summary>
    ''' Supplies fields A2 to A13, which subItemSaveWeb joins with Chr(19) for panel 15.
    ''' </summary>
    Private vclsWeb16 As clsWeb16

    Friend WithEvents lvWeb32 As System.Windows.Forms.ListView

    ''' <summary>
    ''' Appends a web site row and its feature rows. An empty vValue creates a new site with
    ''' defaults; otherwise vValue must be a pipe-separated site record with at least five fields,
    ''' whose fields 1 to 4 become the binding.
    ''' </summary>
    Private Sub subWebSiteAdd(ByVal vSite As String, ByVal vValue As String)
        ' vS1 and vGroup are parallel arrays of 32 entries each; entry i gives the name and Group
        ' of the i-th feature row, so they must grow or shrink together.
        Dim vS1() As String = {".NET 권한 부여 규칙", ".NET 사용자", ".NET 신뢰 수준", ".NET 역활", ".NET 오류 페이지", ".NET 전역화", ".NET 컴파일", _
                               ".NET 프로필", "SMTP 전자 메일", "공급자", "세션 상태", "연결 문자열", "응용 프로그램 설정", "컴퓨터 키", "페이지 및 컨트롤", _
                               "ASP", "HTTP 응답 헤더", "IP 주소 및 도메인 제한", "ISAPI 필터", "MIME 형식", "SSL 설정", "기본 문서", "디렉터리 검색", "로깅", "모듈", _
                               "압축", "오류 페이지", "요청 필터링", "인증", "처리기 매핑", "츨력 캐시", "구성 편집기"}
        Dim vGroup() As Integer = {0, 0, 0, 0, 0, 0, 0, 0, 0, _
                                   0, 0, 0, 0, 0, 0, 1, 1, 1, 1, _
                                   1, 1, 1, 1, 1, 1, 1, 1, 1, 1, _
                                   1, 1, 2}
        ' The binding has four pipe fields, protocol|field1|port|ip, with the port shown as 80
        ' here; the conflict check compares these positions.
        Dim vValue2 As String = "http||80|*"
        Dim vIsConflict As Boolean = False
        Dim viNode As Integer = 3
        Dim vAppendRowCount As Integer = vdgView.Table.Rows.Count
        ' Builds a new site record whose field 0 is one more than the current row count. Fields 1
        ' to 4 repeat the default binding, and the site name sits in field 9.
        If vValue = "" Then
            '신규일때
            vValue = CStr(vAppendRowCount + 1) & "|" & "http" & "||" & "80" & "|" & "*" & "|" & "%SystemDrive%\inetpub\wwwroot" & "||" & "ClearText" & "|" & "DefaultAppPool" & "|" & vSite & "|" & "True" & "|" & "http" & "|" & "120" & "|" & "4294967295" & "|" & "4294967295"
        Else
            ' For an existing record "n|http||80|*|..." this gives "http||80|*", the same layout
            ' as the default.
            Dim vS() As String = Split(vValue, "|")
            vValue2 = vS(1) & "|" & vS(2) & "|" & vS(3) & "|" & vS(4)
        End If
        Dim vValues() As String = Split(vValue2, "|")
        Dim vIPAdJoin As String = vValues(3)
        '사이트 이름이 충돌 검사
        Dim vS2 As String = vValues(2)
        ' Limits the view to site rows only; feature rows are left out because they have a name.
        vdgView.RowFilter = "(part='web' or part='ftp') and name=''"
        Dim vRowCount As Integer = vdgView.Count
        If vRowCount > 0 Then
            Dim vValue1() As String
            For i As Integer = 0 To vRowCount - 1
                vValue1 = Split(vdgView(i)("value2").ToString, "|")
                ' Skips site rows whose value2 has no pipe, such as empty ones.
                If vValue1.Length > 1 Then
                    ' Sites only conflict with sites of the same protocol, so an http site never
                    ' clashes with an ftp site on the same port.
                    If vValues(0) = vValue1(0) Then
                        If vIPAdJoin = "*" Or vValue1(3) = "*" Then
                            '전체일때 비교
                            If vS2 = vValue1(2) And vValues(1) = vValue1(1) Then
                                viNode = 4
                                vIsConflict = True
                                Exit For
                            End If
                        Else
                            If vIPAdJoin = vValue1(3) And vS2 = vValue1(2) And vValues(1) = vValue1(1) Then
                                viNode = 4
                                vIsConflict = True
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        End If
        ' The filter must be cleared before adding rows and indexing Table.Rows, so the new rows
        ' join the full table and later code sees no filter.
        vdgView.RowFilter = ""
        vdgView.Table.Rows.Add()
        vAppendRowCount = vdgView.Table.Rows.Count
        ' After Add, the new row is the last one, so its idx equals its position, which is the
        ' count minus one.
        vdgView.Table.Rows(vAppendRowCount - 1)("idx") = vAppendRowCount - 1
        vdgView.Table.Rows(vAppendRowCount - 1)("Part") = "web"
        vdgView.Table.Rows(vAppendRowCount - 1)("Site") = vSite
        vdgView.Table.Rows(vAppendRowCount - 1)("Group") = ""
        vdgView.Table.Rows(vAppendRowCount - 1)("name") = ""
        If vIsConflict Then
            vdgView.Table.Rows(vAppendRowCount - 1)("State") = "충돌됨"
        Else
            vdgView.Table.Rows(vAppendRowCount - 1)("State") = "시작됨"
        End If
        ' value1 keeps the full site record and value2 the four-field binding that later conflict
        ' checks read.
        vdgView.Table.Rows(vAppendRowCount - 1)("value1") = vValue
        vdgView.Table.Rows(vAppendRowCount - 1)("value2") = vValue2
        vdgView.Table.Rows(vAppendRowCount - 1)("value3") = ""
        vdgView.Table.Rows(vAppendRowCount - 1)("value4") = ""

        '트리노트에 추가 
        Dim vChild As String = vSite
        ' Image index 3 marks a normal site and 4 a conflicting one; subSiteList later copies this
        ' index into the list view.
        Dim vNode As New TreeNode(vChild, viNode, viNode)
        vNode.Name = vChild
        vNode.Tag = "web"
        tvLeft.Nodes(0).Nodes(1).Nodes.Add(vNode)
        ' Selecting the root first makes the second assignment a real change, so the selection
        ' events for the sites node run even if it was already selected.
        tvLeft.SelectedNode = tvLeft.Nodes(0)
        tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(1)

        '하위 항목 추가
        vRowCount = vS1.Length
        ' Feature rows follow the site row directly, numbered from the old count (the site row's
        ' index plus one), and start with empty values until a panel saves into value1.
        For i As Integer = 0 To vRowCount - 1
            vdgView.Table.Rows.Add()
            vdgView.Table.Rows(vAppendRowCount + i)("idx") = vAppendRowCount + i
            vdgView.Table.Rows(vAppendRowCount + i)("Part") = "web"
            vdgView.Table.Rows(vAppendRowCount + i)("Site") = vSite
            vdgView.Table.Rows(vAppendRowCount + i)("Group") = vGroup(i)
            vdgView.Table.Rows(vAppendRowCount + i)("name") = vS1(i)
            vdgView.Table.Rows(vAppendRowCount + i)("State") = ""
            vdgView.Table.Rows(vAppendRowCount + i)("value1") = ""
            vdgView.Table.Rows(vAppendRowCount + i)("value2") = ""
            vdgView.Table.Rows(vAppendRowCount + i)("value3") = ""
            vdgView.Table.Rows(vAppendRowCount + i)("value4") = ""
        Next

    End Sub
    ''' <summary>
    ''' FTP version of subWebSiteAdd. vValue is the site record, and vValue2 is a second pipe record
    ''' kept in the site row's value3, from which the authorization rule feature takes its initial
    ''' value.
    ''' </summary>
    Private Sub subFTPSiteAdd(ByVal vSite As String, ByVal vValue As String, ByVal vValue2 As String)
        ' Parallel to vGroup: 12 names and 12 group numbers, with only the last one in group 1.
        Dim vS1() As String = {"FTP IPv4 주소 및 도메인 제한", "FTP SSL 설정", "FTP 권한 부여 규칙", "FTP 디렉터리 검색", "FTP 로깅", "FTP 메세지", "FTP 방화벽 지원", _
                                      "FTP 사용자 격리", "FTP 요청 필터링", "FTP 인증", "FTP 현재 세션", "구성 편집기"}
        Dim vGroup() As Integer = {0, 0, 0, 0, 0, 0, 0, _
                                 0, 0, 0, 0, 1}
        Dim vValue3 As String = "ftp||21|*"
        Dim vIsConflict As Boolean = False
        Dim viNode As Integer = 3
        '추가 카운트
        Dim vAppendRowCount As Integer = vdgView.Table.Rows.Count
        ' A new FTP record's field 0 equals the current row count, which is the index the site row
        ' will get. Its binding fields repeat "ftp||21|*".
        If vValue = "" Then
            '신규일때
            vValue = CStr(vAppendRowCount) & "|" & "ftp" & "||" & "21" & "|" & "*" & "|" & "%SystemDrive%\inetpub\ftproot" & _
                     "|True|" & vSite & "|" & "True|30|60|False|30|4294967295|False|120|False|False|False"
            ' Placeholder with five pipe fields (indexes 0 to 4). Field 3 is empty, so the
            ' authorization rule row below starts empty.
            vValue2 = "없음" & "||||"
        Else
            Dim vS() As String = Split(vValue, "|")
            vValue3 = vS(1) & "|" & vS(2) & "|" & vS(3) & "|" & vS(4)
        End If
        Dim vValues() As String = Split(vValue3, "|")
        Dim vIPAdJoin As String = vValues(3)
        '사이트 이름이 충돌 검사
        Dim vS2 As String = vValues(2)
        vdgView.RowFilter = "(part='web' or part='ftp') and name=''"
        Dim vRowCount As Integer = vdgView.Count
        If vRowCount > 0 Then
            Dim vValue1() As String
            For i As Integer = 0 To vRowCount - 1
                vValue1 = Split(vdgView(i)("value2").ToString, "|")
                If vValue1.Length > 1 Then
                    If vValues(0) = vValue1(0) Then
                        If vIPAdJoin = "*" Or vValue1(3) = "*" Then
                            '전체일때 비교
                            If vS2 = vValue1(2) And vValues(1) = vValue1(1) Then
                                viNode = 4
                                vIsConflict = True
                                Exit For
                            End If
                        Else
                            If vIPAdJoin = vValue1(3) And vS2 = vValue1(2) And vValues(1) = vValue1(1) Then
                                viNode = 4
                                vIsConflict = True
                                Exit For
                            End If
                        End If
                    End If
                End If
            Next
        End If
        ' Cleared for the same reason as in subWebSiteAdd: the rows are added and indexed on the
        ' unfiltered table.
        vdgView.RowFilter = ""
        vdgView.Table.Rows.Add()
        vAppendRowCount = vdgView.Table.Rows.Count
        vdgView.Table.Rows(vAppendRowCount - 1)("idx") = vAppendRowCount - 1
        vdgView.Table.Rows(vAppendRowCount - 1)("Part") = "ftp"
        vdgView.Table.Rows(vAppendRowCount - 1)("Site") = vSite
        vdgView.Table.Rows(vAppendRowCount - 1)("Group") = ""
        vdgView.Table.Rows(vAppendRowCount - 1)("name") = ""
        If vIsConflict Then
            vdgView.Table.Rows(vAppendRowCount - 1)("State") = "충돌됨"
        Else
            vdgView.Table.Rows(vAppendRowCount - 1)("State") = "시작됨"
        End If
        vdgView.Table.Rows(vAppendRowCount - 1)("value1") = vValue
        vdgView.Table.Rows(vAppendRowCount - 1)("value2") = vValue3
        ' Only FTP site rows use value3, holding the caller's second record or the placeholder.
        vdgView.Table.Rows(vAppendRowCount - 1)("value3") = vValue2
        vdgView.Table.Rows(vAppendRowCount - 1)("value4") = ""

        '트리노트에 추가 
        Dim vChild As String = vSite
        Dim vNode As New TreeNode(vChild, viNode, viNode)
        vNode.Name = vChild
        vNode.Tag = "ftp"
        tvLeft.Nodes(0).Nodes(1).Nodes.Add(vNode)
        tvLeft.SelectedNode = tvLeft.Nodes(0)
        tvLeft.SelectedNode = tvLeft.Nodes(0).Nodes(1)

        '하위 항목 추가
        vRowCount = vS1.Length
        For i As Integer = 0 To vRowCount - 1
            vdgView.Table.Rows.Add()
            vdgView.Table.Rows(vAppendRowCount + i)("idx") = vAppendRowCount + i
            vdgView.Table.Rows(vAppendRowCount + i)("Part") = "ftp"
            vdgView.Table.Rows(vAppendRowCount + i)("Site") = vSite
            vdgView.Table.Rows(vAppendRowCount + i)("Group") = vGroup(i)
            vdgView.Table.Rows(vAppendRowCount + i)("name") = vS1(i)
            vdgView.Table.Rows(vAppendRowCount + i)("State") = ""
            vdgView.Table.Rows(vAppendRowCount + i)("value2") = ""
            ' When field 3 of vValue2 is not empty, fields 3 to 6 are copied, so such a record
            ' needs at least seven pipe fields or the index goes out of range.
            If vS1(i) = "FTP 권한 부여 규칙" Then
                Dim vS() As String = Split(vValue2, "|")
                If vS(3) = "" Then
                    vdgView.Table.Rows(vAppendRowCount + i)("value1") = ""
                Else
                    vdgView.Table.Rows(vAppendRowCount + i)("value1") = vS(3) & "|" & vS(4) & "|" & vS(5) & "|" & vS(6)
                End If
            Else
                vdgView.Table.Rows(vAppendRowCount + i)("value1") = ""
            End If

            vdgView.Table.Rows(vAppendRowCount + i)("value3") = ""
            vdgView.Table.Rows(vAppendRowCount + i)("value4") = ""
        Next

    End Sub

    ''' <summary>
    ''' Rebuilds lvSite with one item for each site row whose value1 is not empty. Columns come from
    ''' the pipe fields of value1, and each item's Tag holds the row idx.
    ''' </summary>
    Private Sub subSiteList()
        Dim vNewRow As ListViewItem
        Dim vItemData(4) As String

        ' Not reset for each row; when no tree node matches a site name, the icon of the previous
        ' row, or 3 for the first, is used.
        Dim viNode As Integer = 3
        Dim vSteNode As TreeNode = tvLeft.Nodes(0).Nodes(1)
        Dim vNodeCount As Integer = vSteNode.Nodes.Count
        Dim i As Integer
        Dim j As Integer
        lvSite.Items.Clear()
        vdgView.RowFilter = "(part='web' or part='ftp') and name=''"
        Dim vRowCount As Integer = vdgView.Count
        If vRowCount > 0 Then
            Dim vValue1 As String
            Dim vS() As String
            For i = 0 To vRowCount - 1
                vValue1 = vdgView(i)("value1").ToString
                If vValue1 <> "" Then
                    vS = Split(vValue1, "|")
                    vItemData(0) = vdgView(i)("Site").ToString
                    ' Finds the site's node under the sites parent by its text and reuses that
                    ' node's icon, so conflicting sites show image 4 here too.
                    For j = 0 To vNodeCount - 1
                        If vSteNode.Nodes(j).Text = vItemData(0) Then
                            viNode = vSteNode.Nodes(j).ImageIndex
                            Exit For
                        End If
                    Next
                    vItemData(1) = vS(0)
                    ' The state text gets the protocol in brackets, for example "시작됨(http)".
                    vItemData(2) = vdgView(i)("State").ToString & "(" & vS(1) & ")"
                    ' For a new web record the fields are 2 "", 3 "80" and 4 "*", which gives "*
                    ' on :80 (http)". A record with field 4 empty shows only ":80 (http)".
                    If vS(4) = "" Then
                        vItemData(3) = vS(2) & ":" & vS(3) & " (" & vS(1) & ")"
                    Else
                        vItemData(3) = vS(4) & " on " & vS(2) & ":" & vS(3) & " (" & vS(1) & ")"
                    End If
                    ' Field 5 is the path, for example %SystemDrive%\inetpub\wwwroot for a default
                    ' web site.
                    vItemData(4) = vS(5)
                    vNewRow = New ListViewItem(vItemData, viNode)
                    ' The idx stored in Tag lets other code find the table row for a list entry.
                    vNewRow.Tag = vdgView(i)("idx").ToString
                    lvSite.Items.Add(vNewRow)

                End If
            Next
        End If
        vdgView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' Only level-2 nodes, the single sites under the sites node, may be renamed. LabelEdit must be
    ''' switched on first, because BeginEdit throws when it is off.
    ''' </summary>
    Private Sub mnuwebRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuwebRename.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vT As TreeNode = tvLeft.SelectedNode
        If vT.Level <> 2 Then Exit Sub
        tvLeft.LabelEdit = True
        tvLeft.SelectedNode.BeginEdit()
    End Sub

    ''' <summary>
    ''' Same guard and steps as mnuwebRename_Click.
    ''' </summary>
    Private Sub mnuftpRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftpRename.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub
        Dim vT As TreeNode = tvLeft.SelectedNode
        If vT.Level <> 2 Then Exit Sub
        tvLeft.LabelEdit = True
        tvLeft.SelectedNode.BeginEdit()
    End Sub

    ''' <summary>
    ''' Saves the open feature panel into its feature row, asking the user first, when the
    ''' serialized controls differ from vActiveValue.
    ''' </summary>
    Private Sub subItemSaveWeb()
        ' Zero counts as no active row, so row 0 can never be saved here.
        If vActiveidx = 0 Then Exit Sub
        ' name<>'' limits the match to a feature row, never a site row, so vdgView.Item(0) below
        ' is the active feature row.
        vdgView.RowFilter = "idx=" & CStr(vActiveidx) & " and (Part='web' or part='ftp') and name<>''"

        If vdgView.Count > 0 Then
            Dim vStrItem As String = ""
            Dim vCur As String = ""
            ' Each branch builds the panel's text. Fields are joined with Chr(19), and list-view
            ' panels use funlvSaveCheck's format. Branches with no body leave vStrItem empty, so
            ' nothing is saved for them.
            Select Case vActiveSel
                Case 0
                    vStrItem = funlvSaveCheck(lvWeb1, False)
                Case 8
                    '8. SMTP 전자 메일
                    'txtWeb9Email, rdoWeb9A, txtWeb9AServer, chkweb9A, txtWeb9Port, 
                    'rdoWeb9A1, rdoWeb9A2, txtWeb9Cer, txtWeb9B
                    vStrItem = Trim(txtWeb9Email.Text) & Chr(19)
                    ' A radio pair is saved as "0" when the first is checked and "1" otherwise; a
                    ' check box is saved as "1" when checked.
                    If rdoWeb9A.Checked = True Then
                        vStrItem &= "0" & Chr(19)
                    Else
                        vStrItem &= "1" & Chr(19)
                    End If
                    vStrItem &= Trim(txtWeb9AServer.Text) & Chr(19)
                    If chkweb9A.Checked = False Then
                        vStrItem &= "0" & Chr(19)
                    Else
                        vStrItem &= "1" & Chr(19)
                    End If
                    vStrItem &= Trim(txtWeb9Port.Text) & Chr(19)
                    If rdoWeb9A1.Checked = True Then
                        vStrItem &= "0" & Chr(19)
                    ElseIf rdoWeb9A2.Checked = True Then
                        vStrItem &= "1" & Chr(19)
                    Else
                        vStrItem &= "2" & Chr(19)
                    End If
                    vStrItem &= Trim(txtWeb9Cer.Text) & Chr(19)
                    vStrItem &= Trim(txtWeb9B.Text)

                Case 10
                    '세션 상태
                    '0. 저장소
                    'rdoWeb11A, rdoWeb11B, rdoWeb11C, rdoWeb11D, comWeb11D, txtWeb11D, comWeb11E, txtWeb11E,
                    'chkWeb11E, txtweb11Cookname, comWeb11Cook, txtweb11CookTime, chkWeb11Cook, chkWeb11
                    If rdoWeb11A.Checked = True Then
                        ' The chosen storage option becomes 0 to 3, and 4 when none of the four
                        ' radio buttons is checked.
                        vStrItem = "0" & Chr(19)
                    ElseIf rdoWeb11B.Checked = True Then
                        vStrItem = "1" & Chr(19)
                    ElseIf rdoWeb11C.Checked = True Then
                        vStrItem = "2" & Chr(19)
                    ElseIf rdoWeb11D.Checked = True Then
                        vStrItem = "3" & Chr(19)
                    Else
                        vStrItem = "4" & Chr(19)
                    End If
                    vStrItem &= Trim(comWeb11D.Text) & Chr(19)
                    vStrItem &= Trim(txtWeb11D.Text) & Chr(19)
                    vStrItem &= Trim(comWeb11E.Text) & Chr(19)
                    vStrItem &= Trim(txtWeb11E.Text) & Chr(19)
                    If chkWeb11E.Checked = False Then
                        vStrItem &= "0" & Chr(19)
                    Else
                        vStrItem &= "1" & Chr(19)
                    End If
                    ' Saves the combo box's position rather than its text; an empty selection
                    ' gives -1.
                    vStrItem &= comWeb11Cook.SelectedIndex & Chr(19)
                    vStrItem &= Trim(txtweb11Cookname.Text) & Chr(19)
                    vStrItem &= Trim(txtweb11CookTime.Text) & Chr(19)
                    If chkWeb11Cook.Checked = False Then
                        vStrItem &= "0" & Chr(19)
                    Else
                        vStrItem &= "1" & Chr(19)
                    End If
                    If chkWeb11.Checked = False Then
                        vStrItem &= "0"
                    Else
                        vStrItem &= "1"
                    End If
                Case 15
                    '15.권한 부여 규칙
                    vStrItem = vclsWeb16.A2 & Chr(19)
                    vStrItem &= vclsWeb16.A3 & Chr(19)
                    vStrItem &= vclsWeb16.A4 & Chr(19)
                    vStrItem &= vclsWeb16.A5 & Chr(19)
                    vStrItem &= vclsWeb16.A6 & Chr(19)
                    vStrItem &= vclsWeb16.A7 & Chr(19)
                    vStrItem &= vclsWeb16.A8 & Chr(19)
                    vStrItem &= vclsWeb16.A9 & Chr(19)
                    vStrItem &= vclsWeb16.A10 & Chr(19)
                    vStrItem &= vclsWeb16.A11 & Chr(19)
                    vStrItem &= vclsWeb16.A12 & Chr(19)
                    vStrItem &= vclsWeb16.A13
                Case 16
                    vStrItem = funlvSaveCheck(lvWeb17, False)
                Case 17
                    '3. HTTP 응답 헤더
                    vStrItem = funlvSaveCheck(lvWeb32, False)
                Case 18
                    'IP 주소 및 도메인 제한
                    vStrItem = funlvSaveCheck(lvWeb18, False)
                ' Uses the variant that leaves out items with an empty Tag instead of writing
                ' empty records.
                Case 19
                    'ISAPI 필터
                    vStrItem = funlvSaveCheckWeb18(lvWeb19, True)
                Case 20

                Case 21
                    'MIME 형식
                    vStrItem = funlvSaveCheck(lvWeb21, False)
                Case 22

                Case 23
                    '로깅
                    '0. Log Type
                    '1. 디렉터리
                    '2. 인코딩
                    '3. 로그 파일 형식
                    '4. 예약
                    '5. 파일크기
                    '6. 최대 크기
                    vStrItem = comWeb23LogType.SelectedIndex & "|"
                    ' An empty directory box is saved as the default log path, so this field is
                    ' never empty.
                    If Trim(txtWeb23Dir.Text) <> "" Then
                        vStrItem &= Trim(txtWeb23Dir.Text) & "|"
                    Else
                        vStrItem &= "%SystemDrive%\inetpub\logs\LogFiles|"
                    End If
                    vStrItem &= comWeb23Encode.SelectedIndex & "|"
                    If rdoWeb23A.Checked Then
                        vStrItem &= "0" & "|"
                    ElseIf rdoWeb23B.Checked Then
                        vStrItem &= "1" & "|"
                    Else
                        vStrItem &= "2" & "|"
                    End If
                    vStrItem &= comWeb23Day.SelectedIndex & "|"
                    vStrItem &= Trim(txtWeb23Size.Text) & "|"
                    If chkWeb23Use.Checked = True Then
                        vStrItem &= "1"
                    Else
                        vStrItem &= "0"
                    End If
                    vStrItem = vStrItem & Chr(19) & btnWeb23LogType.Tag
                Case 24

                Case 25

                Case 26
                    '오류 페이지
                    vStrItem = funlvSaveCheck(lvWeb26, False)
                Case 27

                Case 28
                    '인증
                    vStrItem = funlvSaveCheck(lvWeb28, False)
                Case 29


                Case 30

                Case 31

            End Select

            ' Empty results and unchanged values cause no prompt. Answering no leaves the row as
            ' it was, but the edits are still dropped from the data.
            If vStrItem <> "" And Not (vActiveValue = vStrItem) Then
                Dim vResult As Integer = MsgBox("변경 내용이 손실됩니다. 변경 내용을 저장하시겠습니까?", vbQuestion + vbYesNo, "메시지")
                If vResult = vbYes Then
                    ' Writes through the filtered view, so the change goes to the one matching
                    ' feature row; the filter is cleared right after.
                    vdgView.Item(0)("Value1") = vStrItem
                End If
            End If

        End If
        vdgView.RowFilter = ""
    End Sub

    ''' <summary>
    ''' Joins each item's subitems with "|" and the items with Chr(19). For example, items ("a","b")
    ''' and ("c") give "a|b" Chr(19) "c", and an empty list gives "".
    ''' </summary>
    Private Function funlvSaveCheck(ByVal vLV As ListView, ByVal vTag As Boolean) As String
        Dim vStrItems As String = ""
        Dim vStrItem As String = ""
        Dim vListitem As ListViewItem
        Dim vCount As Integer = vLV.Items.Count
        For i As Integer = 0 To vCount - 1
            vListitem = vLV.Items(i)
            vStrItem = ""
            ' With vTag set, an item with an empty Tag still adds an empty record, so the record
            ' positions keep matching the item positions.
            If vTag Then
                If vListitem.Tag <> "" Then
                    For j As Integer = 0 To vListitem.SubItems.Count - 1
                        vStrItem &= vListitem.SubItems(j).Text & "|"
                    Next
                    ' Removes the trailing "|". SubItems always holds at least the item text, so
                    ' the string is never empty here.
                    vStrItem = Microsoft.VisualBasic.Left(vStrItem, Len(vStrItem) - 1)
                End If
            Else
                For j As Integer = 0 To vListitem.SubItems.Count - 1
                    vStrItem &= vListitem.SubItems(j).Text & "|"
                Next
                vStrItem = Microsoft.VisualBasic.Left(vStrItem, Len(vStrItem) - 1)
            End If
            vStrItems &= vStrItem & Chr(19)
        Next
        ' Removes the last Chr(19) separator; an empty list returns "" without trimming.
        If vStrItems <> "" Then vStrItems = Microsoft.VisualBasic.Left(vStrItems, Len(vStrItems) - 1)
        Return vStrItems
    End Function
    ''' <summary>
    ''' Like funlvSaveCheck, but an item with an empty Tag is left out, so the records match only
    ''' the tagged items.
    ''' </summary>
    Private Function funlvSaveCheckWeb18(ByVal vLV As ListView, ByVal vTag As Boolean) As String
        Dim vStrItems As String = ""
        Dim vStrItem As String = ""
        Dim vListitem As ListViewItem
        Dim vCount As Integer = vLV.Items.Count
        For i As Integer = 0 To vCount - 1
            vListitem = vLV.Items(i)
            vStrItem = ""
            ' The separator is added only inside this branch, so skipped items leave no empty
            ' record behind.
            If vListitem.Tag <> "" Then
                For j As Integer = 0 To vListitem.SubItems.Count - 1
                    vStrItem &= vListitem.SubItems(j).Text & "|"
                Next
                vStrItem = Microsoft.VisualBasic.Left(vStrItem, Len(vStrItem) - 1)
                vStrItems &= vStrItem & Chr(19)
            End If
        Next
        If vStrItems <> "" Then vStrItems = Microsoft.VisualBasic.Left(vStrItems, Len(vStrItems) - 1)
        Return vStrItems
    End Function
End Class
