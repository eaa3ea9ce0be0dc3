''' <summary>
''' Edits the properties of one zone row, picked out of the shared vdgView by the shared pidx,
''' across three tabs: running state and file, SOA timing values, and name-server entries. Load
''' narrows vdgView to that row, fills the controls from its State, kind, File, Update, PropSOA and
''' Host columns, then clears the filter. OK rebuilds PropSOA and the NS part of Host from the
''' controls, writes them back into the same filtered row, then reselects the main tree's node so
''' handlers tied to the selection run again. The NS dialog frmPropNSEdit is opened from here with
''' the shared pEdit set first.
''' </summary>
Public Class frmPropA

    Private Sub frmPropA_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing the default instance means the next use of frmPropA creates a new form, so
        ' Load runs again with the current pidx and pTab.
        Me.Dispose()
    End Sub

    Private Sub frmPropA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim p5Item As ListViewItem
        Dim kind As String
        Dim state As String
        Dim PropSOA As String
        Dim wsplit() As String
        Dim zsplit() As String
        Dim idx As Integer
        Dim an As String
        Dim ahost As String
        Dim astr() As String
        Dim bstr() As String

        ' pTab picks the starting tab: 1 opens tabP2, 2 opens tabP3, and any other value opens
        ' tabP1.
        Me.Text = pName & " 속성"

        If pTab = 1 Then
            tabMain.SelectedTab = tabP2
        ElseIf pTab = 2 Then
            tabMain.SelectedTab = tabP3
        Else
            tabMain.SelectedTab = tabP1
        End If

        ' The filter narrows the view to the edited row, so vdgView(0) below is that row; it is
        ' cleared again at the end of Load.
        vdgView.RowFilter = "idx=" & pidx

        ' These defaults stay in place when the row is missing or its PropSOA carries no timing
        ' part.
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

            '속성 수정

            'tabP1
            state = vdgView(0).Item("State").ToString
            lblState.Text = state

            ' Any state other than the paused text leaves the button offering pause, matching the
            ' toggle in btnP1Stop_Click.
            If state = "일시 중지됨" Then
                btnP1Stop.Text = "시작(&S)"
            Else
                btnP1Stop.Text = "일시 중지(&U)"
            End If

            kind = vdgView(0).Item("kind").ToString

            ' Kind text other than the two known forms is shown as a stub.
            If kind = "표준 주 영역" Then
                kind = "주"
            ElseIf kind = "보조 영역" Then
                kind = "보조"
            Else
                kind = "스텁"
            End If

            lblKind.Text = kind
            txtP1FileName.Text = vdgView(0).Item("File").ToString
            ' The Update column is 1-based while the combo index is 0-based, so a stored 2 selects
            ' index 1.
            comP1Update.SelectedIndex = Val(vdgView(0).Item("Update").ToString) - 1

            'tabP2
            PropSOA = vdgView(0).Item("PropSOA").ToString

            If PropSOA <> "" Then

                ' PropSOA looks like "[5], srvA, hostB|15|10|1|1|0:1:0:0|1|1|3|2": part 0 splits
                ' on commas into "5", "srvA" and "hostB", parts 1 to 4 fill the text boxes, part 5
                ' splits on colons into the four masked boxes, and parts 6 to 9 are combo indexes.
                ' Part 0 must hold at least three comma pieces.
                wsplit = Split(PropSOA, "|")
                zsplit = Split(wsplit(0), ",")
                zsplit(0) = Trim(Replace(zsplit(0), "[", "").Replace("]", ""))
                zsplit(1) = Trim(zsplit(1))
                zsplit(2) = Trim(zsplit(2))

                If wsplit.Length > 1 Then

                    txtP21.Text = wsplit(1)
                    txtP22.Text = wsplit(2)
                    txtP23.Text = wsplit(3)
                    txtP24.Text = wsplit(4)

                    Dim dsplit() As String = Split(wsplit(5), ":")

                    ' When part 5 contains a colon, all four colon pieces are read.
                    If dsplit.Length > 1 Then
                        mtxtP21.Text = dsplit(0)
                        mtxtP22.Text = dsplit(1)
                        mtxtP23.Text = dsplit(2)
                        mtxtP24.Text = dsplit(3)
                    End If

                    comP21.SelectedIndex = Val(wsplit(6))
                    comP22.SelectedIndex = Val(wsplit(7))
                    comP23.SelectedIndex = Val(wsplit(8))
                    comP24.SelectedIndex = Val(wsplit(9))

                End If

            Else

                ' Without a stored SOA, the row's idx, the first child of the tree's root, and
                ' "hostmaster." are used.
                zsplit = New String(2) {}
                zsplit(0) = vdgView(0).Item("idx").ToString
                zsplit(1) = frmMain.tvLeft.Nodes(0).Nodes(0).Text
                zsplit(2) = "hostmaster."

            End If

            txtP2Num.Text = zsplit(0)
            txtP2Server.Text = zsplit(1)
            txtP2Master.Text = zsplit(2)

            'tabP3
            Dim asplit() As String = New String(1) {}

            an = vdgView(0).Item("PropName").ToString
            lvP3List.Items.Clear()

            ahost = vdgView(0).Item("Host").ToString

            If ahost <> "" Then

                ' Host holds entries separated by Chr(18), each as "name|type|value"; only entries
                ' whose type is the NS text are listed here.
                astr = Split(ahost, Chr(18))

                idx = 0

                For idx = 0 To astr.Length - 1

                    ' The first empty entry ends the scan, so entries after it are neither listed
                    ' nor numbered.
                    If astr(idx) = "" Then Exit For

                    bstr = Split(astr(idx), "|")

                    If bstr(1) = "NS(이름 서버)" Then
                        asplit(0) = bstr(0)
                        asplit(1) = bstr(2)
                        p5Item = New ListViewItem(asplit)
                        ' The Tag is the entry's 1-based position in the split Host array;
                        ' btnOk_Click uses it to write an edited entry back to the same slot.
                        p5Item.Tag = idx + 1
                        lvP3List.Items.Add(p5Item)
                    End If

                Next

            End If

        End If

        vdgView.RowFilter = ""

    End Sub

    Private Sub mtxtP21_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mtxtP21.KeyUp

        If Len(mtxtP21.Text) = 5 Then
            mtxtP22.Focus()
        End If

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

    Private Sub lvP3List_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvP3List.SelectedIndexChanged

        ' Both buttons start disabled and are enabled only for a selected item with a non-empty
        ' Tag.
        btnP3Edit.Enabled = False
        btnP3Del.Enabled = False

        If lvP3List.Items.Count > 0 AndAlso lvP3List.SelectedItems.Count > 0 Then
            If lvP3List.SelectedItems.Item(0).Tag.ToString <> "" Then
                btnP3Edit.Enabled = True
                btnP3Del.Enabled = True
            End If
        End If

    End Sub

    Private Sub btnP3Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Add.Click

        ' Add opens the dialog modally with pEdit 0, while Edit uses 2.
        pEdit = 0

        frmPropNSEdit.ShowDialog(Me)

    End Sub

    Private Sub btnP3Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Edit.Click

        If lvP3List.Items.Count > 0 AndAlso lvP3List.SelectedItems.Count > 0 Then
            If lvP3List.SelectedItems.Item(0).Tag.ToString <> "" Then
                pEdit = 2
                frmPropNSEdit.ShowDialog(Me)
            End If
        End If

    End Sub

    Private Sub btnP3Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP3Del.Click

        If lvP3List.Items.Count > 0 AndAlso lvP3List.SelectedItems.Count > 0 Then
            If lvP3List.SelectedItems.Item(0).Tag.ToString <> "" Then
                ' Removal touches only the list; Host changes when OK rebuilds it from the list.
                lvP3List.SelectedItems.Item(0).Remove()
            End If
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim sode As TreeNode
        Dim soa As String
        Dim state As String
        Dim idx As Integer
        Dim nrd As String
        Dim zstr As String

        state = lblState.Text

        Dim ghost As String

        ' This rebuilds part 0 in the "[num], server, master" form that Load splits back apart.
        ghost = "[" & Trim(txtP2Num.Text) & "], " & Trim(txtP2Server.Text) & ", " & Trim(txtP2Master.Text)

        zstr = ""
        ' Val turns non-numeric text into 0, so a box holding "abc" is stored as 0.
        zstr = zstr & Val(txtP21.Text) & "|"
        zstr = zstr & Val(txtP22.Text) & "|"
        zstr = zstr & Val(txtP23.Text) & "|"
        zstr = zstr & Val(txtP24.Text) & "|"

        soa = zstr

        soa = soa & Trim(mtxtP21.Text) & ":"
        soa = soa & Trim(mtxtP22.Text) & ":"
        soa = soa & Trim(mtxtP23.Text) & ":"

        zstr = soa & Trim(mtxtP24.Text) & "|"
        zstr = zstr & comP21.SelectedIndex & "|"
        zstr = zstr & comP22.SelectedIndex & "|"
        zstr = zstr & comP23.SelectedIndex & "|"
        zstr = zstr & comP24.SelectedIndex

        ghost = ghost & "|" & zstr


        Dim khost As String = ""

        vdgView.RowFilter = "idx=" & pidx

        If vdgView.Count > 0 Then 'Apply

            vdgView.Item(0).Item("State") = lblState.Text
            vdgView.Item(0).Item("PropSOA") = ghost

            Dim dhost As String

            dhost = vdgView(0).Item("Host").ToString
            nrd = ""

            Dim csplit(), mrd As String

            Dim lc As Integer

            lc = lvP3List.Items.Count

            ' With an empty list every NS entry is dropped from Host and all other entries are
            ' kept in order.
            If lc < 1 Then

                If dhost <> "" Then

                    csplit = Split(dhost, Chr(18))

                    Dim cc As Integer = csplit.Length

                    khost = ""

                    If cc > 0 Then

                        For idx = 0 To cc - 1

                            If csplit(idx) = "" Then Exit For

                            Dim [cobj]() As String = Split(csplit(idx), "|")

                            If [cobj](1) = "NS(이름 서버)" Then
                                csplit(idx) = ""
                            Else
                                khost = khost & csplit(idx) & Chr(18)
                            End If

                        Next

                        If khost <> "" Then
                            ' This strips the trailing Chr(18) added after the last kept entry.
                            khost = Strings.Left(khost, Len(khost) - 1)
                        End If

                    End If

                End If

                vdgView(0).Item("Host") = khost

            Else

                ' With no existing Host, every list item with a non-empty Tag becomes a new NS
                ' entry.
                If dhost = "" Then

                    khost = ""

                    For idx = 0 To lc - 1

                        If lvP3List.Items.Item(idx).Tag.ToString <> "" Then
                            khost = khost & lvP3List.Items.Item(idx).SubItems(0).Text & "|NS(이름 서버)|" & lvP3List.Items.Item(idx).SubItems(1).Text & Chr(18)
                        End If

                    Next

                    If khost <> "" Then
                        khost = Strings.Left(khost, Len(khost) - 1)
                    End If

                    vdgView(0).Item("Host") = khost

                Else

                    csplit = Split(dhost, Chr(18))

                    Dim cc As Integer = csplit.Length

                    khost = ""

                    If cc > 0 Then

                        Dim cac As String

                        For idx = 0 To cc - 1
                            ' Every old NS slot is blanked first, so an NS entry deleted from the
                            ' list is not written back.
                            If csplit(idx) <> "" AndAlso Split(csplit(idx), "|")(1) = "NS(이름 서버)" Then csplit(idx) = ""
                        Next

                        For idx = 0 To lc - 1
                            ' A Tag of "new" appends the item at the end; a numeric Tag refills
                            ' its old slot. For Host "n1|NS|a" + Chr(18) + "w|A|b", slot 0 is
                            ' blanked, then an item tagged 1 refills slot 0.
                            cac = lvP3List.Items.Item(idx).Tag
                            If cac = "new" Then
                                khost = khost & lvP3List.Items.Item(idx).SubItems(0).Text & "|NS(이름 서버)|" & lvP3List.Items.Item(idx).SubItems(1).Text & Chr(18)
                            ElseIf cac <> "" Then
                                csplit(Val(cac) - 1) = lvP3List.Items.Item(idx).SubItems(0).Text & "|NS(이름 서버)|" & lvP3List.Items.Item(idx).SubItems(1).Text
                            End If
                        Next

                    End If

                    If khost <> "" Then
                        khost = Strings.Left(khost, Len(khost) - 1)
                    End If

                    ' Blank slots are dropped when joining, so the kept and refilled entries stay
                    ' in their old order and new NS entries follow them.
                    mrd = Join(csplit.Where(Function(c) c <> "").ToArray(), Chr(18))

                    If mrd <> "" Then
                        If khost <> "" Then mrd = mrd & Chr(18) & khost
                    Else
                        mrd = khost
                    End If

                    vdgView(0).Item("Host") = mrd

                End If

            End If

        End If

        ' Clearing the filter restores the full view for other code that reads vdgView.
        vdgView.RowFilter = ""

        sode = frmMain.tvLeft.SelectedNode

        ' Selecting a different node and then the original one makes the tree raise its selection
        ' events again for that node.
        frmMain.tvLeft.SelectedNode = frmMain.tvLeft.Nodes(0).Nodes(0).Nodes(0)
        frmMain.tvLeft.SelectedNode = sode

        Me.Close()

    End Sub

    Private Sub btnP1Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP1Stop.Click

        Dim state As String = lblState.Text

        ' Any state other than the running text is treated as paused, so pressing the button sets
        ' it to running.
        If state = "실행 중" Then
            state = "일시 중지됨"
            lblState.Text = state
            btnP1Stop.Text = "시작(&S)"
        Else
            state = "실행 중"
            lblState.Text = state
            btnP1Stop.Text = "일시 중지(&U)"
        End If

    End Sub

End Class
