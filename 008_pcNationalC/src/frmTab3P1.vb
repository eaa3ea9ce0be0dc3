''' <summary>
''' Shows and edits the keyboard and input-language settings, held in the shared pQKey and pQValue
''' arrays. Load parses each stored value into a three-level tree (keyboard group, one middle node,
''' input languages), a default-language combo, a hotkey grid and toolbar check controls. The add,
''' delete, change and property buttons edit these controls or open sub-dialogs. OK then turns the
''' controls back into numbered records, writes them to pData2, and rebuilds pQKey and pQValue from
''' pData1 followed by those records. vPN, counted during Load, sets the first record number OK
''' writes.
''' </summary>
Public Class frmTab3P1
    ''' <summary>
    ''' Number of settings records Load saw that belong to other categories; OK numbers its own
    ''' records from this value.
    ''' </summary>
    Dim vPN As Integer

    Private Sub frmTab3P1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Disposing on close means the next time the form is shown, Load fills it again from the
        ' stored records.
        Me.Dispose()
    End Sub

    Private Sub frmTab3P1_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim i, n, m, r, t As Integer
        Dim ctl As Control()
        Dim cRdo As RadioButton
        Dim cChk As CheckBox
        Dim cTN, cRN As TreeNode
        Dim xData() As String, rData() As String

        '화면 초기화
        comP1.Items.Clear()
        tvP1.Nodes.Clear()
        dgP3.Rows.Clear()

        ' Row 0 is always the switch-between-input-languages hotkey, and other handlers rely on
        ' this. The per-language rows are added after it.
        dgP3.Rows.Add()
        dgP3.Rows(0).Cells("colKey").Value = "입력 언어 간"
        dgP3.Rows(0).Cells("colValue").Value = "왼쪽 Alt+Shift"

        ' t holds the combo index that becomes the default language; vPN is reset because Load
        ' counts it again.
        t = 0
        vPN = 0

        '설정값 확인

        m = pQKey.Length

        If m > 0 Then
            For n = 0 To m - 1
                ' Empty keys are skipped and neither shown nor counted in vPN.
                If Not pQKey(n) = "" Then
                    ' Fields are separated by ChrW(17): 0 is the category, 1 the section, 2 the
                    ' flag or option list, and 3 to 7 the language details for the general
                    ' section.
                    xData = Split(pQValue(n), ChrW(17))
                    If xData(0) = "키보드및언어" Then
                        Select Case xData(1)
                            Case "일반"
                                ' The first record for a keyboard group creates its top node and
                                ' middle node. Later records reuse the first middle node, so every
                                ' language of a group sits under Nodes(0).
                                If tvP1.Nodes.Find(xData(3), False).Count < 1 Then '지시키
                                    cTN = New TreeNode(xData(3))
                                    cTN.Name = xData(3)
                                    tvP1.Nodes.Add(cTN)

                                    cRN = New TreeNode(xData(4))
                                    cRN.Name = xData(4)
                                    cTN.Nodes.Add(cRN)
                                Else
                                    cTN = tvP1.Nodes.Find(xData(3), False)(0)
                                    cRN = cTN.Nodes(0)
                                End If

                                'add node
                                Dim sTR As New TreeNode(xData(5))
                                sTR.Name = xData(5)
                                ' The leaf keeps field 7 in Tag so OK can write it back unchanged.
                                sTR.Tag = xData(7)
                                cRN.Nodes.Add(sTR)
                                comP1.Items.Add(xData(3) & " - " & xData(5))

                                '고급 키
                                dgP3.Rows.Add()
                                ' The grid key is the combo text plus a suffix, so a substring
                                ' search for a combo item finds its grid row when deleting. The
                                ' cell Tag keeps the bare leaf name, which OK uses for matching.
                                dgP3.Rows(dgP3.Rows.Count - 1).Cells("colKey").Value = xData(3) & " - " & xData(5) & "(으)로"
                                dgP3.Rows(dgP3.Rows.Count - 1).Cells("colKey").Tag = xData(5)
                                dgP3.Rows(dgP3.Rows.Count - 1).Cells("colValue").Value = xData(6)

                                ' If several records are flagged 1, the last one becomes the
                                ' default.
                                If Val(xData(2)) = 1 Then t = comP1.Items.Count - 1

                            Case "입력도구모음"
                                '설정
                                ctl = New Control() {rdoP21, rdoP22, rdoP23, chkP24, chkP25, chkP26}
                                r = ctl.Length
                                ' The pipe list sets the six controls by position. Values beyond
                                ' six are ignored, and missing values leave later controls
                                ' unchanged.
                                rData = Split(xData(2), "|")
                                For i = 0 To rData.Length - 1
                                    If i >= r Then Exit For
                                    If TypeOf ctl(i) Is RadioButton Then
                                        cRdo = DirectCast(ctl(i), RadioButton)
                                        If Val(rData(i)) = 1 Then
                                            cRdo.Checked = True
                                        Else
                                            cRdo.Checked = False
                                        End If
                                    ElseIf TypeOf ctl(i) Is CheckBox Then
                                        cChk = DirectCast(ctl(i), CheckBox)
                                        If Val(rData(i)) = 1 Then
                                            cChk.Checked = True
                                        Else
                                            cChk.Checked = False
                                        End If
                                    End If
                                Next

                            Case "고급키설정"
                                '설정
                                rData = Split(xData(2), "|")
                                ' Field 0 picks between the two option buttons. Field 1 is not
                                ' read, and field 2, if present, replaces the hotkey text in row
                                ' 0.
                                If Val(rData(0)) = 1 Then
                                    rdoP31.Checked = True
                                    rdoP32.Checked = False
                                Else
                                    rdoP31.Checked = False
                                    rdoP32.Checked = True
                                End If

                                If rData.Length > 2 Then dgP3.Rows(0).Cells("colValue").Value = rData(2)

                        End Select
                    Else
                        ' Records from other categories are only counted here.
                        vPN = vPN + 1
                    End If
                End If
            Next
        End If

        tvP1.ExpandAll()

        ' The selection is set only when languages were loaded; t stays 0 otherwise.
        If comP1.Items.Count > 0 Then comP1.SelectedIndex = t
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        '취소
        Me.DialogResult = DialogResult.Cancel

    End Sub


    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Dim i, n, m, r, c, no As Integer
        Dim nn As Integer = vPN
        Dim ctl As Control()
        Dim rdo As RadioButton
        Dim chk As CheckBox
        Dim rData, sData As String
        Dim cRN As TreeNode
        Dim cCN As TreeNode
        Dim cStep As String
        Dim cData As String
        Dim kData, vData As String
        Dim kList, vList As String
        Dim lData() As String, xData() As String

        ''선언
        rData = ""
        sData = ""

        ''입력 도구 모음 확인
        ctl = New Control() {rdoP21, rdoP22, rdoP23, chkP24, chkP25, chkP26}
        m = ctl.Length

        For n = 0 To m - 1
            If TypeOf ctl(n) Is RadioButton Then
                rdo = DirectCast(ctl(n), RadioButton)
                If rdo.Checked Then rData = rData & "1|" Else rData = rData & "0|"
            ElseIf TypeOf ctl(n) Is CheckBox Then
                chk = DirectCast(ctl(n), CheckBox)
                If chk.Checked Then rData = rData & "1|" Else rData = rData & "0|"
            End If
        Next

        ' The trailing pipe is dropped. For example, rdoP22 and chkP24 checked gives
        ' "0|1|0|1|0|0", stored as record number vPN.
        rData = nn & ChrW(16) & "키보드및언어" & ChrW(17) & "입력도구모음" & ChrW(17) & Strings.Left(rData, Len(rData) - 1)

        '' 고급 키 설정
        If rdoP31.Checked Then sData = "1|0|" Else sData = "0|1|"
        sData = sData & dgP3.Rows(0).Cells("colValue").Value

        sData = nn + 1 & ChrW(16) & "키보드및언어" & ChrW(17) & "고급키설정" & ChrW(17) & sData

        '' 언어 설정
        m = tvP1.Nodes.Count
        kData = ""

        cStep = CStr(comP1.SelectedItem) '기본 입력 언어
        i = 0 '기본 입력 언어 여부
        vData = ""
        ' Language records are numbered from vPN+2 because no is increased before each one is
        ' written. For example, with vPN=5 the records are 5, 6, 7, 8, and so on.
        no = nn + 1
        If m > 0 Then
            For n = 0 To m - 1 '키보드
                cRN = tvP1.Nodes(n)
                For r = 0 To cRN.Nodes(0).Nodes.Count - 1 '입력언어
                    cCN = cRN.Nodes(0).Nodes(r)

                    ' The default flag is 1 only for the leaf whose "group - language" text equals
                    ' the combo selection.
                    If cStep = CStr(cRN.Text) & " - " & CStr(cCN.Text) Then
                        i = 1
                    Else
                        i = 0
                    End If

                    For c = 0 To dgP3.Rows.Count - 1 '고급키
                        ' The hotkey comes from the grid row whose key-cell Tag equals the leaf
                        ' name.
                        If dgP3.Rows(c).Cells("colKey").Tag = cCN.Text Then
                            vData = CStr(dgP3.Rows(c).Cells("colValue").Value)
                            Exit For
                        End If
                    Next c

                    no = no + 1
                    ' ChrW(18) separates records for now, so that the trailing separator can be
                    ' trimmed before it is turned into line breaks.
                    kData = kData & no & ChrW(16) & "키보드및언어" & ChrW(17) & "일반" & ChrW(17) & i & ChrW(17) & cRN.Text & ChrW(17) & cRN.Nodes(0).Text & ChrW(17) & cCN.Text & ChrW(17) & vData & ChrW(17) & cCN.Tag & ChrW(18)
                Next
            Next

            If kData <> "" Then kData = Strings.Left(kData, Len(kData) - 1) : kData = Replace(kData, ChrW(18), vbCrLf)
        End If

        '' 설정값 업데이트
        'runtime
        pData2 = rData & vbCrLf & sData & vbCrLf & kData

        'file
        cData = pData1 & vbCrLf & rData & vbCrLf & sData & vbCrLf & kData
        lData = Split(cData, vbCrLf)
        kList = ""
        vList = ""
        m = lData.Length
        For n = 0 To m - 1
            xData = Split(lData(n), ChrW(16))
            ' Each line is split on ChrW(16) into number and value. Lines without that separator,
            ' including empty ones, are left out of the rebuilt arrays.
            If xData.Length > 1 Then
                kList = kList & xData(0) & ChrW(16)
                vList = vList & xData(1) & ChrW(16)
            End If
        Next

        ' If no line had a separator, pQKey and pQValue keep their old contents.
        If kList <> "" Then
            kList = Strings.Left(kList, Len(kList) - 1)
            vList = Strings.Left(vList, Len(vList) - 1)

            pQKey = Split(kList, ChrW(16))
            pQValue = Split(vList, ChrW(16))
        End If

        Me.DialogResult = DialogResult.OK

    End Sub

    Private Sub btnP3Change_Click(sender As Object, e As EventArgs) Handles btnP3Change.Click
        Dim cDR As DialogResult

        If dgP3.Rows.Count < 1 Then Exit Sub
        If dgP3.SelectedRows.Count < 1 Then Exit Sub
        ' The selected hotkey is put in pKeySQ before a dialog opens. Row 0 uses a different
        ' dialog from the per-language rows.
        pKeySQ = CStr(dgP3.SelectedRows(0).Cells("colValue").Value)

        If dgP3.SelectedRows(0).Index = 0 Then
            cDR = frmTab3P1P3B.ShowDialog(Me)
        Else
            cDR = frmTab3P1P3.ShowDialog(Me)
        End If
    End Sub

    Private Sub btnP1Add_Click(sender As Object, e As EventArgs) Handles btnP1Add.Click
        Dim cDR As DialogResult

        '키보드 언어 추가
        cDR = frmTab3P1P1.ShowDialog(Me)

    End Sub


    Private Sub tvP1_AfterSelect(sender As Object, e As TreeViewEventArgs) Handles tvP1.AfterSelect
        Dim cstep As String
        Dim cv As String
        Dim cTN As TreeNode
        Dim cRN As TreeNode()

        ' Delete is disabled when the selection is, or contains, the current default language, so
        ' the default can't be removed.
        If tvP1.Nodes.Count < 1 Then Exit Sub

        ''control
        cv = tvP1.SelectedNode.Text
        cstep = CStr(comP1.SelectedItem)
        ' The combo text is "group - language", so xData(1) with spaces trimmed is the leaf name.
        Dim xData() As String = Split(cstep, "-")
        If tvP1.SelectedNode.Level < 2 Then
            cTN = tvP1.SelectedNode
            ' For a group or middle node, the search goes through all descendants by Name, which
            ' Load set to the leaf text.
            cRN = cTN.Nodes.Find(Trim(xData(1)), True)
            If cRN.Length > 0 Then
                btnP1Del.Enabled = False
            Else
                btnP1Del.Enabled = True
            End If

        Else
            ' For a leaf this is a substring test, so a leaf whose text appears anywhere in the
            ' default's combo text also counts as the default.
            If InStr(cstep, cv) > 0 Then
                btnP1Del.Enabled = False
            Else
                btnP1Del.Enabled = True
            End If
        End If

        ' Properties apply only to language leaves at level 2; btnP1Prop_Click relies on this when
        ' it reads Parent.Parent.
        If tvP1.SelectedNode.Level = 2 Then
            btnP1Prop.Enabled = True
        Else
            btnP1Prop.Enabled = False
        End If

    End Sub

    Private Sub btnP1Del_Click(sender As Object, e As EventArgs) Handles btnP1Del.Click
        '제거
        Dim c0 As Integer
        Dim c1 As Integer
        Dim c2 As Integer
        Dim tNode, sNode As TreeNode
        Dim cN, cR As Integer

        ''선언
        If tvP1.Nodes.Count < 1 Then Exit Sub
        tNode = tvP1.SelectedNode 'current

        ''control
        If tNode.Level = 0 Or tNode.Level = 1 Then
            'n0
            If tNode.Level = 0 Then
                sNode = tNode.Nodes(0)
            Else
                sNode = tNode
            End If

            'n1
            For c1 = 0 To sNode.Nodes.Count - 1
                cN = comP1.Items.Count
                cR = dgP3.Rows.Count
                ' cN and cR are read before the loops. This is safe because each loop exits right
                ' after its one RemoveAt.
                For c0 = 0 To cN - 1
                    If InStr(CStr(comP1.Items(c0)), sNode.Nodes(c1).Text) > 0 And InStr(CStr(comP1.Items(c0)), sNode.Parent.Text) > 0 Then
                        '입력언어
                        For c2 = 0 To cR - 1
                            If InStr(CStr(dgP3.Rows(c2).Cells("colKey").Value), CStr(comP1.Items(c0))) > 0 Then
                                MsgBox(dgP3.Rows(c2).Cells("colKey").Value & " \ " & comP1.Items(c0))
                                dgP3.Rows.RemoveAt(c2)
                                Exit For
                            End If
                        Next c2
                        comP1.Items.RemoveAt(c0)
                        Exit For
                    End If
                Next c0
            Next c1

            sNode.Parent.Remove()
        Else
            '키보드
            cN = comP1.Items.Count
            cR = dgP3.Rows.Count
            For c0 = 0 To cN - 1
                If InStr(CStr(comP1.Items(c0)), tNode.Text) > 0 And InStr(CStr(comP1.Items(c0)), tNode.Parent.Parent.Text) > 0 Then
                    '선택
                    MsgBox(comP1.Items(c0) & " \ " & tNode.Text & " \ " & tNode.Parent.Parent.Text)
                    '입력언어
                    For c2 = 0 To cR - 1
                        If InStr(CStr(dgP3.Rows(c2).Cells("colKey").Value), CStr(comP1.Items(c0))) > 0 Then
                            dgP3.Rows.RemoveAt(c2)
                            Exit For
                        End If
                    Next c2

                    comP1.Items.RemoveAt(c0)
                    Exit For
                End If
            Next

            ' If the deleted leaf is the last language of its group, the whole group is removed,
            ' so no empty group is left.
            If tNode.Parent.Nodes.Count = 1 Then
                tNode.Parent.Parent.Remove()
            Else
                tNode.Remove()
            End If

            dgP3.Refresh()
            comP1.Refresh()
        End If

    End Sub

    Private Sub btnP1Prop_Click(sender As Object, e As EventArgs) Handles btnP1Prop.Click
        '속성
        If tvP1.Nodes.Count < 1 Then Exit Sub
        ' The Korean locale group opens its own properties dialog; every other group shares one
        ' dialog.
        If tvP1.SelectedNode.Parent.Parent.Text = "한국어 (대한민국)" Then
            frmTab3P1P2B.ShowDialog(Me)
        Else
            frmTab3P1P2.ShowDialog(Me)
        End If

    End Sub

End Class
