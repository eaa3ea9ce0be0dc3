''' <summary>
''' A six-panel wizard collects an IPv6 DHCP scope's name, prefix, exclusion ranges, lease times and
''' state, then records the scope. Every panel gets the same size and origin, so only visibility
''' changes between steps. vStepN indexes the visible panel, and Back and Next hide the panel at
''' vPrevStep before showing the one at vStepN. Next checks the panel being left before it advances;
''' on the last panel it calls subDHCPAdd. subDHCPAdd appends a row to the shared modName.vdgView
''' table and inserts a matching scope node, with four child nodes, into the main form's tree.
''' </summary>
Public Class frmAreaNewV6
    ''' <summary>
    ''' Zero-based index into the six panels, from 0 to 5.
    ''' </summary>
    Dim vStepN As Integer
    Dim vSize As Point = New Point(595, 320)
    ''' <summary>
    ''' Panel that was visible before the latest Back or Next click; it is hidden when the new panel
    ''' is shown.
    ''' </summary>
    Dim vPrevStep As Integer
    Private Sub frmAreaNewV6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmAreaNewV6_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        vStepN = 0
        Dim vLoopInt As Integer

        ' Stacks every panel at the origin with one size and hides it, so showing a single panel
        ' is enough to switch steps.
        Dim vAllPanel = {Me.panStep1, Me.panStep2, Me.panStep3, Me.panStep4, Me.panStep5, Me.panStep6}
        Dim vPoint As New Point(0, 0)
        Dim vLoopMax As Integer = vAllPanel.Count
        For vLoopInt = 0 To vLoopMax - 1
            vAllPanel(vLoopInt).Size = vSize
            vAllPanel(vLoopInt).Location = vPoint
            vAllPanel(vLoopInt).Visible = False
        Next vLoopInt

        Me.panStep1.Visible = True
        Me.btnBack.Enabled = False
    End Sub

    Private Sub btnBack_Click(sender As System.Object, e As System.EventArgs) Handles btnBack.Click
        vPrevStep = vStepN
        ' On the first panel vStepN stays 0, so vPrevStep equals vStepN and the same panel is
        ' hidden, then shown again.
        If vStepN > 0 Then
            vStepN = vStepN - 1
            If vStepN < 1 Then Me.btnBack.Enabled = False
        End If
        ' Leaving the last panel backwards restores the Next caption that was changed to the
        ' finish label.
        Me.btnNext.Enabled = True
        Me.btnNext.Text = "다음(&N) >"

        Dim vAllPanel = {Me.panStep1, Me.panStep2, Me.panStep3, Me.panStep4, Me.panStep5, Me.panStep6}
        vAllPanel(vStepN).Size = vSize
        vAllPanel(vStepN).Location = New Point(0, 0)
        ' Hide comes before show so that, when both indexes are equal, the panel stays visible.
        vAllPanel(vPrevStep).Visible = False
        vAllPanel(vStepN).Visible = True
    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        vPrevStep = vStepN

        ' Cases match the panel being left: 1 is the name panel, 2 the prefix panel and 4 the
        ' lease panel. A failed check exits before vStepN changes, so the user stays on that
        ' panel.
        Select Case vStepN
            Case 1
                If Trim(Me.txtStep2Name.Text) = "" Then
                    MsgBox("범위 이름을 입력하세요.", MsgBoxStyle.Exclamation, "DHCP")
                    Exit Sub
                End If
            Case 2
                If Trim(Me.txtStep3IP.Text) = "" Then
                    MsgBox("접두사를 입력하십시오.", MsgBoxStyle.Exclamation, "DHCP")
                    Exit Sub
                End If

                Dim vStr As String = Trim(Me.txtStep3IP.Text)
                Dim vWarning As Boolean = False

                ' Rejects a prefix already stored in the IP1 column of any row in the shared view.
                If fundgViewExist("", "IP1", vStr) = True Then
                    MsgBox("같은 접두사를 사용하는 범위가 이미 있습니다.", MsgBoxStyle.Exclamation, "DHCP")
                    Exit Sub
                End If

                ' The prefix must hold exactly five colons, e.g. "2001:db8:1:2::" splits into
                ' 2001, db8, 1, 2, "", "" (six parts).
                Dim vIPArr() As String = Split(vStr, ":")
                If vIPArr.Length <> 6 Then
                    MsgBox("입력한 접두사가 올바르지 않습니다.", MsgBoxStyle.Exclamation, "DHCP")
                    Exit Sub
                End If

                ' Drops the last character, so "2001:db8:1:2::" becomes "2001:db8:1:2:". The
                ' exclusion panel shows this text before the address fields, and the user types
                ' only the suffix.
                Me.lblStep4IP1.Text = Strings.Left(vStr, Len(vStr) - 1)
                Me.lblStep4IP2.Text = Me.lblStep4IP1.Text

                Me.lblStep6IP.Text = vStr & "                /64"
            Case 4
                ' The summary lists D, E, F on its first line and A, B, C on its second, the
                ' reverse of the order stored in Datelent.
                Me.lblStep6Limit.Text = Me.nupdownStep5D.Value & "일 " & Me.nupdownStep5E.Value & "시간 " & Me.nupdownStep5F.Value & "분" & vbCrLf & _
                    Me.nupdownStep5A.Value & "일 " & Me.nupdownStep5B.Value & "시간 " & Me.nupdownStep5C.Value & "분"
        End Select

        ' Panels 0 to 4 advance, and reaching 5 switches the caption to the finish label; a click
        ' on panel 5 saves the scope and closes the form without touching the panels.
        If vStepN < 5 Then
            vStepN = vStepN + 1
            If vStepN = 5 Then Me.btnNext.Text = "마침"
        ElseIf vStepN >= 5 Then
            subDHCPAdd()
            Me.Close()
            Exit Sub
        End If

        Me.btnBack.Enabled = True

        Dim vAllPanel = {Me.panStep1, Me.panStep2, Me.panStep3, Me.panStep4, Me.panStep5, Me.panStep6}

        vAllPanel(vStepN).Size = vSize
        vAllPanel(vStepN).Location = New Point(0, 0)
        vAllPanel(vPrevStep).Visible = False
        vAllPanel(vStepN).Visible = True
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub txtStep2Name_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStep2Name.TextChanged
        If Trim(Me.txtStep2Name.Text) <> "" Then
            Me.btnNext.Enabled = True
        Else
            Me.btnNext.Enabled = False
        End If
    End Sub

    Private Sub btnStep4Add_Click(sender As System.Object, e As System.EventArgs) Handles btnStep4Add.Click
        If Trim(Me.txtStep4IP1.Text) <> "" And Trim(Me.txtStep4IP1.Text) <> "" Then
            Dim vStr As String
            ' Both ends are prefixed with the label text, e.g. label "2001:db8:1:2:" and suffix
            ' "10" give "2001:db8:1:2:10".
            Dim vIP1 As String = Me.lblStep4IP1.Text & Trim(Me.txtStep4IP1.Text)
            Dim vIP2 As String = Me.lblStep4IP1.Text & Trim(Me.txtStep4IP2.Text)
            Dim vIP As String = ""

            ' 끝 주소가 비어 있으면 단일 주소로 제외합니다.
            If Trim(Me.txtStep4IP2.Text) = "" Then vIP2 = vIP1

            ' List text is "주소 X" for one address or "X에서 Y까지" for a range; subDHCPAdd parses
            ' these exact markers back out, so both must change together.
            If vIP1 = vIP2 Then
                vIP = "주소 " & vIP1
            Else
                vIP = vIP1 & "에서 " & vIP2 & "까지"
            End If

            vStr = vIP

            Me.lstStep4IP.Items.Add(vStr)
            Me.btnStep4Del.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enables Add once the start field has text; clearing the field does not disable Add again.
    ''' </summary>
    Private Sub txtStep4IP1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtStep4IP1.TextChanged
        If Trim(Me.txtStep4IP1.Text) <> "" Then
            Me.btnStep4Add.Enabled = True
        End If
    End Sub

    Private Sub btnStep4Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep4Del.Click
        If Me.lstStep4IP.Items.Count > 0 Then
            ' Without a selected item the click does nothing.
            If Me.lstStep4IP.SelectedIndex >= 0 Then
                Me.lstStep4IP.Items.RemoveAt(Me.lstStep4IP.SelectedIndex)
                If Me.lstStep4IP.Items.Count < 1 Then Me.btnStep4Del.Enabled = False
            End If
        End If
    End Sub

    Private Function fundgViewExist(ByVal vPart As String, ByVal vField As String, ByVal vValue As String) As Boolean
        Dim vReturn As Boolean = False
        ' Doubling single quotes keeps a value containing ' inside the filter's string literal.
        ' The filter is reset afterwards, so other users of the shared view see all rows again.
        modName.vdgView.RowFilter = vField & "='" & Replace(vValue, "'", "''") & "'"
        If modName.vdgView.Count > 0 Then vReturn = True
        modName.vdgView.RowFilter = ""
        Return vReturn
    End Function

    Private Sub subDHCPAdd()
        Dim vLoopInt As Integer
        Dim vIdx As String
        Dim vIP1 As String = Trim(Me.txtStep3IP.Text)
        Dim vIP2 As String = ""
        Dim vIP3 As String = ""
        Dim vIP4 As String = ""

        Dim vNode As TreeNode
        Dim vNode1 As TreeNode
        Dim vNode2 As TreeNode
        Dim vPart As String
        Dim vState As String
        Dim vStr As String = ""
        Dim vCnt As Integer

        ' Each list item adds its start to vIP3 and its end to vIP4, pipe-separated. "A에서 B까지"
        ' yields A and B, and "주소 A" yields A twice.
        If Me.lstStep4IP.Items.Count > 0 Then
            For vLoopInt = 0 To Me.lstStep4IP.Items.Count - 1
                vStr = Me.lstStep4IP.Items(vLoopInt)
                If InStr(vStr, "에서", CompareMethod.Binary) > 0 Then
                    vIP3 = vIP3 & Trim(Strings.Left(vStr, InStr(vStr, "에서", CompareMethod.Binary) - 1)) & "|"
                    vIP4 = vIP4 & Trim(Mid(vStr, InStr(vStr, "에서", CompareMethod.Binary)).Replace("에서", "").Replace("까지", "")) & "|"
                Else
                    vIP3 = vIP3 & Trim(Replace(vStr, "주소", "")) & "|"
                    vIP4 = vIP4 & Trim(Replace(vStr, "주소", "")) & "|"
                End If
            Next vLoopInt

            ' Removes the trailing pipe; with an empty list both fields stay "".
            vIP3 = Strings.Left(vIP3, Len(vIP3) - 1)
            vIP4 = Strings.Left(vIP4, Len(vIP4) - 1)
        End If

        vState = "비활성"
        If Me.rdoStep6A.Checked = True Then vState = "활성"

        vPart = "v6"

        ' The new row's idx is its position (count minus one); that same number names the tree
        ' nodes.
        modName.vdgView.Table.Rows.Add()
        vCnt = modName.vdgView.Table.Rows.Count
        modName.vdgView.Table.Rows(vCnt - 1).Item("idx") = vCnt - 1
        modName.vdgView.Table.Rows(vCnt - 1).Item("Part") = vPart
        modName.vdgView.Table.Rows(vCnt - 1).Item("Kind") = "범위"
        modName.vdgView.Table.Rows(vCnt - 1).Item("Name") = Trim(Me.txtStep2Name.Text)
        modName.vdgView.Table.Rows(vCnt - 1).Item("Help") = Trim(Me.txtStep2Help.Text)
        modName.vdgView.Table.Rows(vCnt - 1).Item("IP1") = vIP1
        modName.vdgView.Table.Rows(vCnt - 1).Item("IP2") = vIP2
        modName.vdgView.Table.Rows(vCnt - 1).Item("IP3") = vIP3
        modName.vdgView.Table.Rows(vCnt - 1).Item("IP4") = vIP4
        modName.vdgView.Table.Rows(vCnt - 1).Item("IPLen") = Val(Me.nupdownStep3.Value)
        modName.vdgView.Table.Rows(vCnt - 1).Item("Subnet") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("SubnetLen") = ""
        ' Lease values are stored pipe-joined in A to F order.
        modName.vdgView.Table.Rows(vCnt - 1).Item("Datelent") = Me.nupdownStep5A.Value & "|" & Me.nupdownStep5B.Value & "|" & Me.nupdownStep5C.Value & "|" & Me.nupdownStep5D.Value & "|" & Me.nupdownStep5E.Value & "|" & Me.nupdownStep5F.Value
        modName.vdgView.Table.Rows(vCnt - 1).Item("Gateway") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("DNSParent") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("DNSServer") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("DNSIP") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("WinsServer") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("WinsIP") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("State") = vState
        modName.vdgView.Table.Rows(vCnt - 1).Item("value1") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("value2") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("value3") = ""
        modName.vdgView.Table.Rows(vCnt - 1).Item("value4") = ""

        vIdx = Trim(Str(vCnt - 1))
        vStr = "범위 [" & vIP1 & "] " & Trim(Me.txtStep2Name.Text)

        ' The scope node's Name is the row idx, and each child's Name is idx plus "_" plus its
        ' caption, which ties tree nodes back to the table row.
        vNode = New TreeNode(vStr, 8, 8)
        vNode.Name = vIdx
        vNode.Tag = vPart

        ' Inserting at index 0 places the newest scope first under that fixed tree path in the
        ' main form.
        vNode1 = My.Forms.frmMain.tvLeft.Nodes(0).Nodes(0).Nodes(1)
        vNode1.Nodes.Insert(0, vNode)

        vNode2 = New TreeNode("주소 임대", 10, 10)
        vNode2.Name = vIdx & "_주소 임대"
        vNode2.Tag = vPart
        vNode.Nodes.Add(vNode2)

        vNode2 = New TreeNode("제외", 9, 9)
        vNode2.Name = vIdx & "_제외"
        ' The exclusion node's Tag carries all four IP fields pipe-joined instead of the part tag.
        vNode2.Tag = vIP1 & "|" & vIP2 & "|" & vIP3 & "|" & vIP4
        vNode.Nodes.Add(vNode2)

        vNode2 = New TreeNode("예약", 11, 11)
        vNode2.Name = vIdx & "_예약"
        vNode2.Tag = vPart
        vNode.Nodes.Add(vNode2)

        vNode2 = New TreeNode("범위 옵션", 12, 12)
        vNode2.Name = vIdx & "_범위 옵션"
        vNode2.Tag = vPart
        vNode.Nodes.Add(vNode2)
    End Sub

End Class
