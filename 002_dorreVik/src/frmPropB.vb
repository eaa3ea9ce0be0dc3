''' <summary>
''' Edits one record of vdgView, picked by pidx, on three tabs: state and file, the timing fields
''' packed into the PropSOA column, and the NS entries held inside the Host column. Load filters the
''' view to that record, unpacks PropSOA and the NS entries into the controls, then clears the
''' filter. btnOk packs the controls back into the same formats and writes them under the same
''' filter. Each NS list item carries as Tag the 1-based position of its record in Host, which lets
''' OK put edited entries back in their old place and drop removed ones. Nothing reaches the record
''' before OK.
''' </summary>
Public Class frmPropB

    Private Sub frmPropB_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Disposing on close means this instance can't be shown again, so any later showing needs
        ' a new instance, whose Load reads the record afresh.
        Me.Dispose()
    End Sub

    Private Sub frmPropB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vState As String
        Dim vKind As String
        Dim vTmp1 As String
        Dim vTmp2() As String
        Dim vTmp3() As String
        Dim vTmp4() As String

        Dim i As Integer
        Dim vItem As ListViewItem
        Dim vName As String
        Dim vName2 As String
        Dim vRs() As String
        Dim vRs2() As String
        Dim vRs3() As String

        Me.Text = pName & " 속성"

        ' pTab 1 opens the second tab, pTab 2 the third, and any other value the first.
        If pTab = 1 Then
            tabMain.SelectedTab = tabP2
        ElseIf pTab = 2 Then
            tabMain.SelectedTab = tabP3
        Else
            tabMain.SelectedTab = tabP1
        End If

        ' Narrows the view to the single record for pidx so that vdgView(0) below is that record;
        ' the filter is cleared at the end of Load.
        vdgView.RowFilter = "idx=" & pidx

        ' Defaults stay in place when no record matches or its PropSOA is empty.
        txtP21.Text = "15"
        txtP22.Text = "10"
        txtP23.Text = "1"
        txtP24.Text = "1"
        mtxtP21.Text = "0"
        mtxtP22.Text = "1"
        mtxtP23.Text = "0"
        mtxtP24.Text = "0"
        comP21.SelectedIndex = 1
        comP22.SelectedIndex = 1
        comP23.SelectedIndex = 3
        comP24.SelectedIndex = 2
        comP1Update.SelectedIndex = 1

        If vdgView.Count > 0 Then

            vState = vdgView(0).Item("State").ToString     '상태
            lblState.Text = vState

            ' The button offers the opposite of the stored state: a paused record shows the start
            ' caption.
            If vState = "일시 중지됨" Then
                btnP1Stop.Text = "시작(&S)"
            Else
                btnP1Stop.Text = "일시 중지(&U)"
            End If

            ' Any kind other than the two listed is shown as the third label.
            vKind = vdgView(0).Item("kind").ToString
            If vKind = "표준 주 영역" Then
                vKind = "주"
            ElseIf vKind = "보조 영역" Then
                vKind = "보조"
            Else
                vKind = "스텁"
            End If

            lblKind.Text = vKind
            txtP1FileName.Text = vdgView(0).Item("File").ToString
            ' Update is stored 1-based and the combo is 0-based, so a stored 2 selects index 1.
            comP1Update.SelectedIndex = Val(vdgView(0).Item("Update").ToString()) - 1

            ' PropSOA looks like "[3], srv, hostmaster.|15|10|1|1|0:1:0:0|1|1|3|2": a comma
            ' header, four numbers, a colon group and four combo indexes, the same layout btnOk
            ' writes.
            vTmp1 = vdgView(0).Item("PropSOA").ToString
            If vTmp1 <> "" Then
                vTmp2 = Split(vTmp1, "|")
                vTmp3 = Split(vTmp2(0), ",")

                ' The header "[3], srv, hostmaster." splits into "[3]", " srv", " hostmaster.";
                ' brackets and spaces are removed to give "3", "srv", "hostmaster.".
                vTmp3(0) = Trim(Replace(vTmp3(0), "[", "").Replace("]", ""))
                vTmp3(1) = Trim(vTmp3(1))
                vTmp3(2) = Trim(vTmp3(2))

                ' If PropSOA holds only the header, the timing controls keep their defaults.
                If vTmp2.Length > 1 Then
                    txtP21.Text = vTmp2(1)
                    txtP22.Text = vTmp2(2)
                    txtP23.Text = vTmp2(3)
                    txtP24.Text = vTmp2(4)

                    ' Field 5 "0:1:0:0" fills the four masked boxes.
                    vTmp4 = Split(vTmp2(5), ":")
                    If vTmp4.Length > 1 Then
                        mtxtP21.Text = vTmp4(0)
                        mtxtP22.Text = vTmp4(1)
                        mtxtP23.Text = vTmp4(2)
                        mtxtP24.Text = vTmp4(3)
                    End If

                    comP21.SelectedIndex = Val(vTmp2(6))
                    comP22.SelectedIndex = Val(vTmp2(7))
                    comP23.SelectedIndex = Val(vTmp2(8))
                    comP24.SelectedIndex = Val(vTmp2(9))
                End If
            Else   '없는건 신규시
                ' For a record with no PropSOA, the serial defaults to the record's idx and the
                ' server to the text of the first child of the main tree's first root.
                ReDim vTmp3(2)
                vTmp3(0) = vdgView(0).Item("idx").ToString
                vTmp3(1) = frmMain.tvLeft.Nodes(0).Nodes(0).Text
                vTmp3(2) = "hostmaster."
            End If

            txtP2Num.Text = vTmp3(0)
            txtP2Server.Text = vTmp3(1)
            txtP2Master.Text = vTmp3(2)

            '이름 서버 문자열을 리스브뷰의 형식에 맞게 변환해야함
            'start---------------------------------------------------------------------
            ReDim vRs2(1)

            vName = vdgView(0).Item("PropName").ToString
            lvP3List.Items.Clear()

            ' Host holds records separated by Chr(18), each "name|type|value"; only records whose
            ' type is the NS label are listed.
            vTmp1 = vdgView(0).Item("Host").ToString      '변수의 재사용
            If vTmp1 <> "" Then
                vRs = Split(vTmp1, Chr(18))
                For i = 0 To vRs.Length - 1
                    ' Reading stops at the first empty record, so the Tag positions only cover
                    ' records before it.
                    If vRs(i) = "" Then Exit For
                    vName2 = vRs(i)
                    vRs3 = Split(vName2, "|")
                    If vRs3(1) = "NS(이름 서버)" Then
                        vRs2(0) = vRs3(0)
                        vRs2(1) = vRs3(2)
                        vItem = New ListViewItem(vRs2)
                        ' Tag is the record's 1-based position in Host; btnOk uses it to write an
                        ' edited entry back into the same slot.
                        vItem.Tag = i + 1
                        lvP3List.Items.Add(vItem)
                    End If
                Next
            End If

            'end-----------------------------------------------------------------------

        End If

        vdgView.RowFilter = ""
    End Sub

    Private Sub mtxtP21_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtxtP21.KeyUp
        ' Typing moves focus on once a box is full (five characters in the first, two in the
        ' others), and emptying a box moves focus back.
        If Len(mtxtP21.Text) = 5 Then mtxtP22.Focus()
    End Sub

    Private Sub mtxtP22_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtxtP22.KeyUp
        If Len(mtxtP22.Text) = 2 Then
            mtxtP23.Focus()
        ElseIf Len(mtxtP22.Text) = 0 Then
            mtxtP21.Focus()
        End If
    End Sub

    Private Sub mtxtP23_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtxtP23.KeyUp
        If Len(mtxtP23.Text) = 2 Then
            mtxtP24.Focus()
        ElseIf Len(mtxtP23.Text) = 0 Then
            mtxtP22.Focus()
        End If
    End Sub

    Private Sub mtxtP24_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtxtP24.KeyUp
        If Len(mtxtP24.Text) = 0 Then
            mtxtP23.Focus()
        End If
    End Sub

    Private Sub lvP3List_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvP3List.SelectedIndexChanged

        btnP3Edit.Enabled = False
        btnP3Del.Enabled = False

        If lvP3List.Items.Count > 0 Then
            If lvP3List.SelectedItems.Count > 0 Then
                ' Only selected items with a non-empty Tag can be edited or deleted, the same test
                ' btnOk uses to skip items.
                If lvP3List.SelectedItems(0).Tag.ToString <> "" Then
                    btnP3Edit.Enabled = True
                    btnP3Del.Enabled = True
                End If
            End If
        End If

    End Sub

    Private Sub btnP3Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Add.Click

        ' Set before the dialog opens: 1 for add, 3 for edit.
        pEdit = 1


        frmPropNSEdit.ShowDialog(Me)

    End Sub

    Private Sub btnP3Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Edit.Click
        If lvP3List.Items.Count > 0 Then
            If lvP3List.SelectedItems.Count > 0 Then
                If lvP3List.SelectedItems(0).Tag.ToString <> "" Then
                    ' Edit mode 3 is set only when there is a usable selection, so the dialog
                    ' never opens for edit without one.
                    pEdit = 3

                    frmPropNSEdit.ShowDialog(Me)
                End If
            End If
        End If
    End Sub

    Private Sub btnP3Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Del.Click

        If lvP3List.Items.Count > 0 Then
            If lvP3List.SelectedItems.Count > 0 Then
                If lvP3List.SelectedItems(0).Tag.ToString <> "" Then
                    ' Removal touches only the list; the record's Host is rebuilt from the list on
                    ' OK, and a removed record's slot is dropped there.
                    lvP3List.SelectedItems(0).Remove()
                End If
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Closing without OK leaves the record as it was, since all changes so far live only in
        ' the controls.
        Me.Close()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim vNode As TreeNode
        Dim vTmp1, vTmp2 As String
        Dim vTmp3() As String
        Dim i, j As Integer
        Dim vName As String
        Dim vRs() As String
        Dim vRs2() As String

        Dim vName2, vName3 As String

        Dim vState As String
        vState = lblState.Text   '실행중인지 확인.일종류인지 모를때. 

        ' Rebuilds the header in the bracketed form that Load parses back.
        vTmp2 = "[" & Trim(txtP2Num.Text) & "], " & Trim(txtP2Server.Text) & ", " & Trim(txtP2Master.Text)
        vTmp1 = ""
        ' Val turns text that isn't numeric into 0, so the four numbers are always stored as
        ' numbers.
        vTmp1 = vTmp1 & Val(txtP21.Text) & "|"
        vTmp1 = vTmp1 & Val(txtP22.Text) & "|"
        vTmp1 = vTmp1 & Val(txtP23.Text) & "|"
        vTmp1 = vTmp1 & Val(txtP24.Text) & "|"

        vName = vTmp1
        vName = vName & Trim(mtxtP21.Text) & ":"
        vName = vName & Trim(mtxtP22.Text) & ":"
        vName = vName & Trim(mtxtP23.Text) & ":"
        vTmp1 = vName
        vTmp1 = vTmp1 & Trim(mtxtP24.Text) & "|"

        ' Combos are stored as their indexes and restored through SelectedIndex in Load.
        vTmp1 = vTmp1 & comP21.SelectedIndex & "|"
        vTmp1 = vTmp1 & comP22.SelectedIndex & "|"
        vTmp1 = vTmp1 & comP23.SelectedIndex & "|"
        vTmp1 = vTmp1 & comP24.SelectedIndex

        vTmp2 = vTmp2 & "|" & vTmp1

        vName = ""

        ''''''여기에 속성보관.
        vdgView.RowFilter = "idx=" & pidx

        If vdgView.Count > 0 Then

            ' The state label, possibly toggled by btnP1Stop, reaches the record only here.
            vdgView(0).Item("State") = lblState.Text      '시작인지 확인.실행중이면 시작임.
            vdgView(0).Item("PropSOA") = vTmp2

            vName3 = vdgView(0).Item("Host").ToString   '원래부터 가지고 있던 데이터.	
            vName2 = "" '문자열 바꿀때.
            j = lvP3List.Items.Count

            ' With an empty list every NS record is dropped from Host and all other records are
            ' kept in order; an empty Host stays empty.
            If j < 1 Then '1개도 없으면, 다 쌩까고.. 리스트 라인에 있는것만 추가
                If vName3 <> "" Then   '원래 문자열이 있나 없나.

                    vTmp3 = Split(vName3, Chr(18))
                    i = vTmp3.Length
                    vName = ""
                    If i > 0 Then
                        For j = 0 To i - 1
                            If vTmp3(j) = "" Then Exit For
                            vRs2 = Split(vTmp3(j), "|")

                            If vRs2(1) = "NS(이름 서버)" Then
                                vTmp3(j) = ""    '이건 빈문자열로 대체
                            Else
                                vName = vName & vTmp3(j) & Chr(18)
                            End If
                        Next
                        ' Each kept record was followed by Chr(18), so the final separator is cut
                        ' off.
                        If vName <> "" Then vName = Microsoft.VisualBasic.Left(vName, Len(vName) - 1)
                    End If
                End If
                vdgView(0).Item("Host") = vName
            Else
                ' If Host was empty, every listed item with a Tag becomes a new "name|NS|value"
                ' record.
                If vName3 = "" Then    '원래 문자열에 없는것. 리스트뷰에서 조사.
                    vName = ""
                    For j = 0 To lvP3List.Items.Count - 1
                        If lvP3List.Items(j).Tag.ToString <> "" Then
                            vName = vName & lvP3List.Items(j).SubItems(0).Text & "|NS(이름 서버)|" & lvP3List.Items(j).SubItems(1).Text & Chr(18)
                        End If
                    Next
                    If vName <> "" Then vName = Microsoft.VisualBasic.Left(vName, Len(vName) - 1)
                    vdgView(0).Item("Host") = vName
                Else   '원래 문자열에 있으면. 수정처리.
                    vRs = Split(vName3, Chr(18))
                    i = vRs.Length
                    vName = ""
                    If i > 0 Then     '문자열에는 없으나 라인에있는건. edit시른 new tag로 영역이 늘어남
                        For j = 0 To i - 1
                            ' All existing NS records are blanked first, so any not restored by a
                            ' list item below is dropped by the filter at the join.
                            If vRs(j) <> "" AndAlso Split(vRs(j), "|")(1) = "NS(이름 서버)" Then vRs(j) = ""
                        Next
                        For j = 0 To lvP3List.Items.Count - 1
                            ' For example, with Host "a|A|1", "b|NS|x", "c|NS|y", an item tagged 2
                            ' holding (b, x2) and a "new" item (d, z), slot 1 becomes "b|NS|x2",
                            ' "c|NS|y" stays blank, and the result is "a|A|1", "b|NS|x2",
                            ' "d|NS|z".
                            Select Case CStr(lvP3List.Items(j).Tag)
                                Case "new"
                                    vName = vName & lvP3List.Items(j).SubItems(0).Text & "|NS(이름 서버)|" & lvP3List.Items(j).SubItems(1).Text & Chr(18)
                                Case ""
                                Case Else
                                    vRs(Val(lvP3List.Items(j).Tag) - 1) = lvP3List.Items(j).SubItems(0).Text & "|NS(이름 서버)|" & lvP3List.Items(j).SubItems(1).Text
                            End Select
                        Next
                        If vName <> "" Then vName = Microsoft.VisualBasic.Left(vName, Len(vName) - 1)
                    End If
                    ' Blank slots are filtered out before joining, and new entries are appended
                    ' after the existing records.
                    vName2 = Join(vRs.Where(Function(r) r <> "").ToArray(), Chr(18))
                    If vName2 <> "" Then
                        If vName <> "" Then
                            vName2 = vName2 & Chr(18) & vName
                        End If
                    Else
                        vName2 = vName
                    End If
                    vdgView(0).Item("Host") = vName2
                End If

            End If

        End If
        vdgView.RowFilter = ""

        ' Selecting another tree node and then the saved one again makes the tree raise its
        ' selection events again, so the main form's handling of the current node runs once more
        ' after the change.
        vNode = frmMain.tvLeft.SelectedNode
        frmMain.tvLeft.SelectedNode = frmMain.tvLeft.Nodes(0).Nodes(0).Nodes(1)        '표준영역
        frmMain.tvLeft.SelectedNode = vNode
        Me.Close()

    End Sub

    ''''주기적으로 서비스를 진행하므로 이벤트로직에서 객체상태를 파악.
    Private Sub btnP1Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP1Stop.Click
        Dim vState As String

        vState = lblState.Text

        ' Only the label and caption toggle here; the record's State changes when OK saves it.
        If vState = "실행 중" Then
            vState = "일시 중지됨"
            lblState.Text = vState
            btnP1Stop.Text = "시작(&S)"
        Else
            vState = "실행 중"
            lblState.Text = vState
            btnP1Stop.Text = "일시 중지(&U)"
        End If
    End Sub

End Class
