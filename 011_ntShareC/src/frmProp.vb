''' <summary>
''' Edits the properties of the share selected in frmMain.lvlevel2: its description, an offline
''' setting and, unless the name ends in "$", per-entry allow/deny rights. Load finds the share's
''' vdgView row by the list item's Tag. It reads Value1 as a pipe-separated triple and Value2 as
''' Chr(18)-separated entries of the form name|allow|deny. Each entry lives in the Tag of an
''' lvStep51 item, and dgStep5 shows one entry at a time; changing the selection writes the grid
''' back into the previous entry's Tag. OK forces that write-back, rebuilds both strings and stores
''' them with the description in the vdgView row filtered by pidx and in the main list.
''' </summary>
Public Class frmProp
    Private vAdmin As Boolean                   '관리자 폴더 여부
    ''' <summary>
    ''' Index of the lvStep51 entry the grid currently shows; -1 means none yet, so the first
    ''' selection has nothing to write back.
    ''' </summary>
    Private vStep5index As Integer              '리스트뷰 인덱스값
    Dim ic As Integer
    
    '폼 종료관련
    Private Sub frmProp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing releases the form instead of leaving it hidden, which is what closing a form
        ' shown with ShowDialog otherwise does.
        Me.Dispose()
    End Sub

    '폼 초기화
    Private Sub frmProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim k As Integer
        Dim i, maxUbound As Integer
        Dim key As String
        Dim lvItem As ListViewItem
        Dim lvSelect As ListViewItem
        Dim vName As String
        
        ' Expects an item to be selected in the main list, since SelectedItems(0) throws
        ' otherwise.
        lvSelect = frmMain.lvlevel2.SelectedItems(0)
        key = lvSelect.Tag
        vName = lvSelect.SubItems(0).Text
        vStep5index = -1

        ' A name ending in "$" marks an admin share; pages 2 and 1 are removed highest first so
        ' the first removal does not shift the second index.
        If Microsoft.VisualBasic.Right(vName, 1) = "$" Then
            vAdmin = True
            Me.tabMain.TabPages.RemoveAt(2)
            Me.tabMain.TabPages.RemoveAt(1)
        Else
            vAdmin = False
        End If

        '일반탭
        '폴더 이름
        txtP1Name.Text = vName

        '폴더 경로
        txtP1Dir.Text = lvSelect.SubItems(1).Text

        '설명
        txtP1Help.Text = lvSelect.SubItems(4).Text

        Dim v1 As String
        Dim v2 As String()
        ' Narrows vdgView to this share's row; the filter is reset at the end of Load so other
        ' code sees every row again.
        vdgView.RowFilter = "idx=" & key & ""

        If vdgView.Count > 0 Then
            v1 = vdgView.Item(0)("Value1").ToString
            ' An empty Value1 falls back to "0|1|0".
            If v1 = "" Then v1 = "0|1|0"
            v2 = Split(v1, "|")

            ' A first field of 0 selects rdoP1A and locks the numeric box; any other number
            ' selects rdoP1B. For example, "1|5|0" checks rdoP1B and shows 5.
            If Val(v2(0)) = 0 Then
                rdoP1A.Checked = True
                nupdownP1B.Enabled = False
            Else
                rdoP1B.Checked = True
                nupdownP1B.Enabled = True
            End If

            nupdownP1B.Value = Val(v2(1))
            ' The whole string is kept in the button's Tag because frmOffSet edits it there and OK
            ' takes its third field from it.
            btnP1Value.Tag = v1

            If vAdmin = False Then
                '공유 사용권한
                dgStep5.Rows.Clear()

                Dim v3, v4 As String()
                Dim v5 As String
                Dim v6 As String()

                ' These three rows are fixed in this order; the comma lists in Value2 match them
                ' by position, and row 0 drives its whole column in dgStep5_CellValueChanged.
                v6 = {"모든 권한", "변경", "읽기"}
                maxUbound = v6.Length
                For i = 0 To maxUbound - 1
                    dgStep5.Rows.Add(v6(i))
                Next

                v5 = vdgView.Item(0)("Value2").ToString
                ' Each item shows the text before the first "|" with image 1 and keeps the whole
                ' entry in its Tag.
                v3 = Split(v5, Chr(18))

                maxUbound = v3.Length
                lvStep51.Items.Clear()
                For i = 0 To maxUbound - 1
                    v4 = Split(v3(i), "|")
                    k = 1
                    lvItem = New ListViewItem(v4(0), k)
                    lvItem.Tag = v3(i)
                    lvStep51.Items.Add(lvItem)
                Next
                ' Selecting the first entry raises lvStep51_SelectedIndexChanged, which fills the
                ' grid; vStep5index is still -1 then, so nothing is written back.
                lvStep51.Items(0).Selected = True
            End If
        End If

        vdgView.RowFilter = ""
    End Sub

    '공유사용권한 리스트 클릭시 dgStep5표시
    Private Sub lvStep51_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvStep51.SelectedIndexChanged

        ' The event also fires when the selection is cleared; that case is skipped, and the
        ' write-back happens on the next selection instead.
        If lvStep51.Items.Count < 1 Or lvStep51.SelectedIndices.Count < 1 Then Exit Sub

        Dim vStr1, vStr2 As String   '허용/비허용(문자열)
        Dim sIdx As Integer          '선택한 아이템의 인덱스 값
        Dim sTag As String           '선택한 아이템의 Key 값
        Dim sName As String          '선택한 아이템의 Text 값
        Dim v1 As String()
        Dim i, m As Integer
        Dim sR, sF As String

        m = dgStep5.Rows.Count
        sR = ""
        sF = ""
        '이전 리스트뷰 값을 저장
        If vStep5index >= 0 Then
            ' Column 1 is allow and column 2 is deny, and each row adds a 1 or 0. For example, if
            ' only full control is allowed, sR becomes "1,0,0" and sF becomes "0,0,0".
            For i = 0 To m - 1
                If dgStep5.Rows(i).Cells(1).Value = True Then
                    sR = sR & "1,"
                Else
                    sR = sR & "0,"
                End If

                If dgStep5.Rows(i).Cells(2).Value = True Then
                    sF = sF & "1,"
                Else
                    sF = sF & "0,"
                End If
            Next

            ' Drops the trailing comma; with no rows both strings stay empty.
            If sR <> "" Then sR = Microsoft.VisualBasic.Left(sR, Len(sR) - 1)
            If sF <> "" Then sF = Microsoft.VisualBasic.Left(sF, Len(sF) - 1)

            ' Rebuilt in the same name|allow|deny form that Load reads from Value2.
            lvStep51.Items(vStep5index).Tag = lvStep51.Items(vStep5index).SubItems(0).Text & "|" & sR & "|" & sF
        End If

        '현재 리스트뷰 선택 값을 출력
        sTag = lvStep51.SelectedItems(0).Tag
        v1 = Split(sTag, "|")
        vStr1 = v1(1)   '허용
        vStr2 = v1(2)   '거부
        sName = lvStep51.SelectedItems(0).Text
        sIdx = lvStep51.SelectedItems(0).Index

        lblStep5Order.Text = sName & "의 사용 권한"
        ' Recorded so the next selection change writes the grid back to this entry.
        vStep5index = sIdx

        subStep5Order(vStr1, vStr2)

    End Sub

    '공유사용권한 값 표시
    Private Sub subStep5Order(ByVal vStr1 As String, ByVal vStr2 As String)

        Dim ss1 As String()
        Dim ss2 As String()
        Dim i, m As Integer

        ' Rows past the end of the allow list are unchecked in both columns; otherwise a "1" at
        ' the row's position checks the cell and anything else clears it.
        ss1 = Split(vStr1, ",")
        ss2 = Split(vStr2, ",")

        m = dgStep5.Rows.Count
        For i = 0 To m - 1
            If i > ss1.Length - 1 Then
                dgStep5.Rows(i).Cells(1).Value = False
                dgStep5.Rows(i).Cells(2).Value = False
            Else
                If ss1(i) = "1" Then
                    dgStep5.Rows(i).Cells(1).Value = True
                Else
                    dgStep5.Rows(i).Cells(1).Value = False
                End If

                If ss2(i) = "1" Then
                    dgStep5.Rows(i).Cells(2).Value = True
                Else
                    dgStep5.Rows(i).Cells(2).Value = False
                End If
            End If
        Next
    End Sub

    '취소
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a modally shown form without writing anything.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    '확인
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim ip As String            '선택한 폴더 인덱스값 vdgView.Item("idx")
        Dim vHelp, vValue1, vValue2 As String
        Dim i, m As Integer
        Dim s1 As String()

        If vAdmin = False Then
            ' When this changes the selection, SelectedIndexChanged stores the current grid into
            ' the Tag of the entry being edited before the Tags are collected. The selection is
            ' cleared first, so that entry 0 being edited also changes it and is stored.
            lvStep51.SelectedItems.Clear()
            lvStep51.Items(0).Selected = True
        End If

        ' pidx selects the vdgView row to update; the values are stored only if that row exists.
        ip = pidx
        vHelp = Trim(txtP1Help.Text)
        vValue1 = ""
        vValue2 = ""

        '오프라인 설정
        If rdoP1A.Checked = True Then
            vValue1 = "0|"
        Else
            vValue1 = "1|"
        End If
        ' Value1 is rebuilt as mode|count|third, with only the third field kept from the button's
        ' Tag. For example, rdoP1B, count 5 and Tag "0|1|2" give "1|5|2"; a Tag without three
        ' fields contributes 0.
        vValue1 = vValue1 & nupdownP1B.Value & "|"

        s1 = Split(btnP1Value.Tag, "|")
        If s1.Length = 3 Then
            vValue1 = vValue1 & s1(2)
        Else
            vValue1 = vValue1 & "0"
        End If

        '공유사용권한
        If vAdmin = False Then
            m = lvStep51.Items.Count
            For i = 0 To m - 1
                ' Entries are joined with Chr(18) and the trailing separator is removed; for an
                ' admin share Value2 is saved empty.
                vValue2 = vValue2 & lvStep51.Items(i).Tag & Chr(18)
            Next
            vValue2 = Microsoft.VisualBasic.Left(vValue2, Len(vValue2) - 1)
        End If
        Dim lv As ListView
        '설명 저장
        lv = frmMain.lvlevel2
        ' The description is also written to column 4 of the main list so it shows there without
        ' reloading.
        lv.SelectedItems(0).SubItems(4).Text = vHelp

        vdgView.RowFilter = "idx=" & ip
        If vdgView.Count > 0 Then
            vdgView(0)("help") = vHelp
            vdgView(0)("Value1") = vValue1
            vdgView(0)("Value2") = vValue2
        End If
        vdgView.RowFilter = ""

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    '일반-오프라인설정 선택시 frmOffSet폼 띄우기
    Private Sub btnP1Value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP1Value.Click
        ' pData is shared with frmOffSet, carrying the current string in and the edited string
        ' out.
        pData = btnP1Value.Tag
        Dim vResult As DialogResult
        vResult = frmOffSet.ShowDialog(Me)
        ' Only OK or Yes keeps the result, and an empty result is replaced by the default; any
        ' other close leaves the Tag unchanged.
        If vResult = Windows.Forms.DialogResult.OK Or vResult = Windows.Forms.DialogResult.Yes Then
            If pData = "" Then pData = "0|1|0"
            btnP1Value.Tag = pData
        End If
    End Sub

    '일반-사용자 제한선택 라디오버튼 클릭시
    Private Sub rdoP1A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP1A.CheckedChanged
        ' The numeric box is editable only while rdoP1A is unchecked, the same rule Load applies.
        If rdoP1A.Checked = True Then
            nupdownP1B.Enabled = False
        Else
            nupdownP1B.Enabled = True
        End If
    End Sub

    '체크박스 끝
    Private Sub dgStep5_CellMouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgStep5.CellMouseUp
        If dgStep5.Rows.Count < 1 Then
            Exit Sub
        End If

        ' A checkbox edit stays pending until it is committed; ending it on mouse-up makes
        ' CellValueChanged run at once for the allow and deny columns.
        If e.ColumnIndex = 1 Or e.ColumnIndex = 2 Then
            dgStep5.EndEdit()
        End If
    End Sub

    '체크박스 변화
    Private Sub dgStep5_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgStep5.CellValueChanged
        If dgStep5.Rows.Count < 1 Then
            Exit Sub
        End If

        Dim i As Integer
        Dim c As Boolean
        c = False

        ' Row 0 copies its new value down its column, and checking it also clears the other column
        ' in every row. Each assignment raises this handler again for that cell, and the row rules
        ' below keep the result consistent.
        If (e.ColumnIndex = 1 Or e.ColumnIndex = 2) And e.RowIndex = 0 Then
            c = dgStep5.Rows(0).Cells(e.ColumnIndex).Value
            For i = 0 To dgStep5.Rows.Count - 1
                ' Mono raises CellValueChanged even for a value a cell already holds, which made row 0
                ' re-enter here without end; a cell is set only when it changes, as .NET raises it.
                If dgStep5.Rows(i).Cells(e.ColumnIndex).Value <> c Then dgStep5.Rows(i).Cells(e.ColumnIndex).Value = c
                If e.ColumnIndex = 1 And c = True Then
                    dgStep5.Rows(i).Cells(2).Value = False
                ElseIf e.ColumnIndex = 2 And c = True Then
                    dgStep5.Rows(i).Cells(1).Value = False
                End If
            Next
        ElseIf e.ColumnIndex = 1 Then
            ' For other rows, checking allow clears deny in the same row; unchecking changes
            ' nothing else.
            c = dgStep5.Rows(e.RowIndex).Cells(1).Value
            If c = True Then
                dgStep5.Rows(e.RowIndex).Cells(2).Value = False
            End If
        ElseIf e.ColumnIndex = 2 Then
            ' Checking deny likewise clears allow in that row.
            c = dgStep5.Rows(e.RowIndex).Cells(2).Value
            If c = True Then
                dgStep5.Rows(e.RowIndex).Cells(1).Value = False
            End If
        End If

    End Sub

End Class
