' Handles the main form's web and FTP settings pages. Right-click menus on list views show row
' commands only when a row is selected, and other handlers reorder rows, flip an on/off column, or
' open modal add and edit dialogs after setting the pName, pData and pData2 fields. Radio buttons,
' check boxes and a combo box enable the controls that depend on them. Site start, restart and
' stop commands write a status label to every web and FTP row of a site in the shared vdgView and
' set the tree node's icon. Each method clears vdgView.RowFilter after using it, so funBindCheck
' must be called before a caller sets its own filter.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Label editing is turned on before BeginEdit because ListViewItem.BeginEdit throws when the
    ''' list view's LabelEdit is False. Only the first selected item is edited, and nothing happens
    ''' when the list is empty or has no selection.
    ''' </summary>
    Private Sub mnuWeb18Rename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb18Rename.Click
        If lvWeb18.Items.Count > 0 AndAlso lvWeb18.SelectedItems.Count > 0 Then
            lvWeb18.LabelEdit = True
            lvWeb18.SelectedItems(0).BeginEdit()
        End If
    End Sub

    Private Sub mnuWeb18Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb18Del.Click
        ' The list and a caption string are passed to subLVWebDel. The same helper serves the
        ' other lists in this file, each with its own caption.
        subLVWebDel(lvWeb18, "ISAPI 필터")
    End Sub

    Private Sub mnuWeb19Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb19Add.Click
        ' The add dialog is opened through subLVWebAdd. Editing this list by double-click or by
        ' menu goes through subLVWebEdit with the same dialog form, so one form serves both adding
        ' and editing.
        subLVWebAdd(frmWeb19Add)
    End Sub

    ''' <summary>
    ''' A double-click and the Edit menu command make the same call, so both act on the same
    ''' selection.
    ''' </summary>
    Private Sub lvWeb19_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb19.MouseDoubleClick
        subLVWebEdit(lvWeb19, frmWeb19Add)
    End Sub

    ''' <summary>
    ''' On a right-click the row commands and their separator are hidden first and shown again only
    ''' when a row is selected. An empty list, or a list with no selection, therefore offers only
    ''' the commands that need no row. e.Location is in the list view's client coordinates, which is
    ''' why the menu is shown relative to sender.
    ''' </summary>
    Private Sub lvWeb19_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb19.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuWeb19Edit.Visible = False
            mnuWeb19Del.Visible = False
            mnuWeb19Line.Visible = False
            If lvWeb19.Items.Count > 0 AndAlso lvWeb19.SelectedItems.Count > 0 Then
                mnuWeb19Edit.Visible = True
                mnuWeb19Del.Visible = True
                mnuWeb19Line.Visible = True
            End If
            mnuWeb19.Show(sender, e.Location)
        End If
    End Sub

    Private Sub mnuWeb19Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb19Edit.Click
        subLVWebEdit(lvWeb19, frmWeb19Add)
    End Sub

    Private Sub mnuWeb19Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb19Del.Click
        subLVWebDel(lvWeb19, "MIME 형식")
    End Sub

    ''' <summary>
    ''' This follows the same pattern as lvWeb19_MouseUp, with the move up and move down commands
    ''' also hidden when no row is selected. Whether those two commands are enabled is decided
    ''' separately, in lvWeb21_SelectedIndexChanged.
    ''' </summary>
    Private Sub lvWeb21_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb21.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuWeb21Up.Visible = False
            mnuWeb21Down.Visible = False
            mnuWeb21Del.Visible = False
            mnuWeb21Line.Visible = False
            If lvWeb21.Items.Count > 0 AndAlso lvWeb21.SelectedItems.Count > 0 Then
                mnuWeb21Up.Visible = True
                mnuWeb21Down.Visible = True
                mnuWeb21Del.Visible = True
                mnuWeb21Line.Visible = True
            End If
            mnuWeb21.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' Both move commands start disabled and stay disabled when the list has fewer than two rows or
    ''' nothing is selected. With three rows, index 0 enables only Down, index 1 enables both, and
    ''' index 2 enables only Up.
    ''' </summary>
    Private Sub lvWeb21_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvWeb21.SelectedIndexChanged
        mnuWeb21Up.Enabled = False
        mnuWeb21Down.Enabled = False
        If lvWeb21.Items.Count > 1 AndAlso lvWeb21.SelectedItems.Count > 0 Then
            Dim vidx As Integer
            vidx = lvWeb21.SelectedItems(0).Index
            If vidx > 0 Then
                mnuWeb21Up.Enabled = True
            Else
                mnuWeb21Up.Enabled = False
            End If
            If vidx < lvWeb21.Items.Count - 1 Then
                mnuWeb21Down.Enabled = True
            Else
                mnuWeb21Down.Enabled = False
            End If
        End If
    End Sub

    Private Sub mnuWeb21Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb21Add.Click
        subLVWebAdd(frmWeb21Add)
    End Sub

    Private Sub mnuWeb21Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb21Del.Click
        subLVWebDel(lvWeb21, "기본 문서")
    End Sub

    ''' <summary>
    ''' The selected row moves one place up: it is removed and the same ListViewItem object is
    ''' inserted at vidx - 1. The reference is kept in vListViewItem first because after Remove the
    ''' row is no longer in SelectedItems. For example, the row at index 2 is reinserted at index 1,
    ''' and a row at index 0 is left in place.
    ''' </summary>
    Private Sub mnuWeb21Up_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb21Up.Click
        If lvWeb21.Items.Count > 1 AndAlso lvWeb21.SelectedItems.Count > 0 Then
            Dim vidx As Integer
            vidx = lvWeb21.SelectedItems(0).Index
            Dim vListViewItem As ListViewItem
            vListViewItem = lvWeb21.SelectedItems(0)
            If vidx > 0 Then
                lvWeb21.SelectedItems(0).Remove()
                lvWeb21.Items.Insert(vidx - 1, vListViewItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' This mirrors mnuWeb21Up_Click, inserting at vidx + 1 after the removal. With rows A, B, C, D
    ''' and B selected, removal leaves A, C, D, and inserting at 2 gives A, C, B, D, one place
    ''' lower. The last row is left where it is.
    ''' </summary>
    Private Sub mnuWeb21Down_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb21Down.Click
        If lvWeb21.Items.Count > 1 AndAlso lvWeb21.SelectedItems.Count > 0 Then
            Dim vidx As Integer
            vidx = lvWeb21.SelectedItems(0).Index
            Dim vListViewItem As ListViewItem
            vListViewItem = lvWeb21.SelectedItems(0)
            If vidx < lvWeb21.Items.Count - 1 Then
                lvWeb21.SelectedItems(0).Remove()
                lvWeb21.Items.Insert(vidx + 1, vListViewItem)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each rdoWeb23 radio controls one dependent control: A enables the day combo and B enables
    ''' the size box. CheckedChanged fires both on the radio being cleared and on the one being set,
    ''' so each control follows its own radio.
    ''' </summary>
    Private Sub rdoWeb23A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb23A.CheckedChanged
        If rdoWeb23A.Checked Then
            comWeb23Day.Enabled = True
        Else
            comWeb23Day.Enabled = False
        End If
    End Sub

    Private Sub rdoWeb23B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb23B.CheckedChanged
        If rdoWeb23B.Checked Then
            txtWeb23Size.Enabled = True
        Else
            txtWeb23Size.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This is the inverse of the other two: chkWeb23Use is disabled while C is checked and enabled
    ''' again when another radio is chosen.
    ''' </summary>
    Private Sub rdoWeb23C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb23C.CheckedChanged
        If rdoWeb23C.Checked Then
            chkWeb23Use.Enabled = False
        Else
            chkWeb23Use.Enabled = True
        End If
    End Sub

    Private Sub mnuWeb26Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb26Add.Click
        subLVWebAdd(frmWeb26Add)
    End Sub

    Private Sub lvWeb26_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb26.MouseDoubleClick
        subLVWebEdit(lvWeb26, frmWeb26Add)
    End Sub

    ''' <summary>
    ''' This uses the same right-click pattern as lvWeb19_MouseUp, for this list's edit and delete
    ''' commands.
    ''' </summary>
    Private Sub lvWeb26_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb26.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuWeb26Edit.Visible = False
            mnuWeb26Del.Visible = False
            mnuWeb26Line.Visible = False
            If lvWeb26.Items.Count > 0 AndAlso lvWeb26.SelectedItems.Count > 0 Then
                mnuWeb26Edit.Visible = True
                mnuWeb26Del.Visible = True
                mnuWeb26Line.Visible = True
            End If
            mnuWeb26.Show(sender, e.Location)
        End If
    End Sub

    Private Sub mnuWeb26Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb26Edit.Click
        subLVWebEdit(lvWeb26, frmWeb26Add)
    End Sub

    Private Sub mnuWeb26Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb26Del.Click
        subLVWebDel(lvWeb26, "오류 페이지")
    End Sub

    ''' <summary>
    ''' Besides showing the row commands, this sets the toggle command's caption to the opposite of
    ''' the selected row's column 1. A row reading "사용" gets the "사용 안 함" caption, and any other
    ''' text gets "사용", so the caption names the action that mnuWeb28Use_Click will perform.
    ''' </summary>
    Private Sub lvWeb28_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb28.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuWeb28Edit.Visible = False
            mnuWeb28Use.Visible = False
            mnuWeb28Line.Visible = False
            If lvWeb28.Items.Count > 0 AndAlso lvWeb28.SelectedItems.Count > 0 Then
                mnuWeb28Edit.Visible = True
                mnuWeb28Use.Visible = True
                mnuWeb28Line.Visible = True
                If lvWeb28.SelectedItems(0).SubItems(1).Text = "사용" Then
                    mnuWeb28Use.Text = "사용 안 함"
                Else
                    mnuWeb28Use.Text = "사용"
                End If
            End If
            mnuWeb28.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' Column 1 of the selected row flips between the two labels. Any text other than "사용",
    ''' including an empty cell, becomes "사용". Every row must have a column 1, because SubItems(1)
    ''' is read without checking the count.
    ''' </summary>
    Private Sub mnuWeb28Use_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb28Use.Click
        If lvWeb28.Items.Count > 0 AndAlso lvWeb28.SelectedItems.Count > 0 Then
            Dim vState As String
            vState = lvWeb28.SelectedItems(0).SubItems(1).Text
            If vState = "사용" Then
                vState = "사용 안 함"
            Else
                vState = "사용"
            End If
            lvWeb28.SelectedItems(0).SubItems(1).Text = vState
        End If
    End Sub

    ''' <summary>
    ''' Choosing A enables panWeb9A and disables txtWeb9B, and any other choice does the reverse, so
    ''' exactly one of the two inputs is editable at a time.
    ''' </summary>
    Private Sub rdoWeb9A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb9A.CheckedChanged
        If rdoWeb9A.Checked Then
            panWeb9A.Enabled = True
            txtWeb9B.Enabled = False
        Else
            panWeb9A.Enabled = False
            txtWeb9B.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The three rdoWeb9A handlers run the same test, so the result does not depend on which radio
    ''' raised the event. txtWeb9Cer is enabled only when neither A1 nor A2 is checked, for example
    ''' when A3 is.
    ''' </summary>
    Private Sub rdoWeb9A1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb9A1.CheckedChanged
        If rdoWeb9A1.Checked Then
            txtWeb9Cer.Enabled = False
        ElseIf rdoWeb9A2.Checked Then
            txtWeb9Cer.Enabled = False
        Else
            txtWeb9Cer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' This body is identical to rdoWeb9A1_CheckedChanged, and all three copies must change
    ''' together if the rule changes.
    ''' </summary>
    Private Sub rdoWeb9A2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb9A2.CheckedChanged
        If rdoWeb9A1.Checked Then
            txtWeb9Cer.Enabled = False
        ElseIf rdoWeb9A2.Checked Then
            txtWeb9Cer.Enabled = False
        Else
            txtWeb9Cer.Enabled = True
        End If
    End Sub

    Private Sub rdoWeb9A3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb9A3.CheckedChanged
        If rdoWeb9A1.Checked Then
            txtWeb9Cer.Enabled = False
        ElseIf rdoWeb9A2.Checked Then
            txtWeb9Cer.Enabled = False
        Else
            txtWeb9Cer.Enabled = True
        End If
    End Sub

    Private Sub chkweb9A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkweb9A.CheckedChanged
        If chkweb9A.Checked Then
            txtWeb9AServer.Enabled = False
        Else
            txtWeb9AServer.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Only index 1 disables chkWeb11Cook, and indices 0 and 2 enable all three controls. Any other
    ''' index, including -1 when nothing is selected, disables the name and time boxes but leaves
    ''' the check box enabled.
    ''' </summary>
    Private Sub comWeb11Cook_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comWeb11Cook.SelectedIndexChanged
        Select Case comWeb11Cook.SelectedIndex
            Case 0
                txtweb11Cookname.Enabled = True
                txtweb11CookTime.Enabled = True
                chkWeb11Cook.Enabled = True
            Case 1
                txtweb11Cookname.Enabled = True
                txtweb11CookTime.Enabled = True
                chkWeb11Cook.Enabled = False
            Case 2
                txtweb11Cookname.Enabled = True
                txtweb11CookTime.Enabled = True
                chkWeb11Cook.Enabled = True
            Case Else
                txtweb11Cookname.Enabled = False
                txtweb11CookTime.Enabled = False
                chkWeb11Cook.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' All five rdoWeb11 handlers call subrdoCheck, which reads every radio in the group. The same
    ''' state results whichever radio raised the event and whether it was being set or cleared.
    ''' </summary>
    Private Sub rdoWeb11A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb11A.CheckedChanged
        subrdoCheck()
    End Sub

    ''' <summary>
    ''' A disables the group box, both panels and the check box. B and C enable the group box and
    ''' check box with both panels off, and D also enables panWeb11D. The final Else covers E and
    ''' also the case where no radio is checked, enabling panWeb11E. The two panels are never
    ''' enabled together.
    ''' </summary>
    Private Sub subrdoCheck()
        If rdoWeb11A.Checked Then
            groupWeb11.Enabled = False
            panWeb11D.Enabled = False
            panWeb11E.Enabled = False
            chkWeb11.Enabled = False
        ElseIf rdoWeb11B.Checked Then
            groupWeb11.Enabled = True
            panWeb11D.Enabled = False
            panWeb11E.Enabled = False
            chkWeb11.Enabled = True
        ElseIf rdoWeb11C.Checked Then
            groupWeb11.Enabled = True
            panWeb11D.Enabled = False
            panWeb11E.Enabled = False
            chkWeb11.Enabled = True
        ElseIf rdoWeb11D.Checked Then
            groupWeb11.Enabled = True
            panWeb11D.Enabled = True
            panWeb11E.Enabled = False
            chkWeb11.Enabled = True
        Else
            groupWeb11.Enabled = True
            panWeb11D.Enabled = False
            panWeb11E.Enabled = True
            chkWeb11.Enabled = True
        End If
    End Sub

    Private Sub rdoWeb11B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb11B.CheckedChanged
        subrdoCheck()
    End Sub

    Private Sub rdoWeb11C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb11C.CheckedChanged
        subrdoCheck()
    End Sub

    Private Sub rdoWeb11D_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb11D.CheckedChanged
        subrdoCheck()
    End Sub

    Private Sub rdoWeb11E_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoWeb11E.CheckedChanged
        subrdoCheck()
    End Sub

    ''' <summary>
    ''' Only the delete command's visibility is changed here; the other commands of mnuFTP1 keep
    ''' whatever visibility they have.
    ''' </summary>
    Private Sub lvFtp1_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFtp1.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuFTP1Del.Visible = False
            If lvFtp1.Items.Count > 0 AndAlso lvFtp1.SelectedItems.Count > 0 Then
                mnuFTP1Del.Visible = True
            End If
            mnuFTP1.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' pName is set to "1" here, and the deny handler sets "3", before frmFTP1Add opens modally
    ''' with this form as owner. pData and pData2 are emptied so nothing from an earlier edit
    ''' remains in them.
    ''' </summary>
    Private Sub mnuFTP1Allow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP1Allow.Click
        pName = "1"
        pData = ""
        pData2 = ""
        Dim vResult As DialogResult
        vResult = frmFTP1Add.ShowDialog(Me)
    End Sub

    Private Sub mnuFTP1Deny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP1Deny.Click
        pName = "3"
        pData = ""
        pData2 = ""
        Dim vResult As DialogResult
        vResult = frmFTP1Add.ShowDialog(Me)
    End Sub

    Private Sub mnuFTP1Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP1Del.Click
        subLVWebDel(lvFtp1, "FTP IPv4 주소 및 도메인 제한")
    End Sub

    Private Sub lvFTP3_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFTP3.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuFTP3Del.Visible = False
            mnuFTP3Edit.Visible = False
            mnuFTP3Line.Visible = False
            If lvFTP3.Items.Count > 0 AndAlso lvFTP3.SelectedItems.Count > 0 Then
                mnuFTP3Del.Visible = True
                mnuFTP3Edit.Visible = True
                mnuFTP3Line.Visible = True
            End If
            mnuFTP3.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' The setup matches the FTP1 allow and deny handlers, for frmFTP3Add. mnuFTP3Edit_Click opens
    ''' the same dialog with pName "2" or "4".
    ''' </summary>
    Private Sub mnuFTP3Allow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP3Allow.Click
        pName = "1"
        pData = ""
        pData2 = ""
        Dim vResult As DialogResult
        vResult = frmFTP3Add.ShowDialog(Me)
    End Sub

    Private Sub mnuFTP3Deny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP3Deny.Click
        pName = "3"
        pData = ""
        pData2 = ""
        Dim vResult As DialogResult
        vResult = frmFTP3Add.ShowDialog(Me)
    End Sub

    Private Sub mnuFTP3Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP3Del.Click
        subLVWebDel(lvFTP3, "FTP 권한 부여 규칙")
    End Sub

    ''' <summary>
    ''' The edit mode comes from the first column: a row whose first cell is "허용" gets pName "2",
    ''' and any other row gets "4". These pair with "1" and "3", which are used when adding. pData
    ''' is not set here, so it keeps whatever it held before.
    ''' </summary>
    Private Sub mnuFTP3Edit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP3Edit.Click
        If lvFTP3.Items.Count > 0 AndAlso lvFTP3.SelectedItems.Count > 0 Then
            If lvFTP3.SelectedItems(0).SubItems(0).Text = "허용" Then
                pName = "2"
            Else
                pName = "4"
            End If
            Dim vEtc As String
            Dim vitem As Integer
            Dim vColcnt As Integer
            vEtc = ""
            ' Every column of the row is joined with "|", so cells A, B and C build "A|B|C|".
            vColcnt = lvFTP3.SelectedItems(0).SubItems.Count
            For vitem = 0 To vColcnt - 1 Step 1
                vEtc = vEtc & lvFTP3.SelectedItems(0).SubItems(vitem).Text.ToString & "|"
            Next
            ' Len - 1 drops only the final separator, turning "A|B|C|" into "A|B|C". An empty cell
            ' still adds its "|", so the field count in pData2 always equals the column count.
            If vEtc <> "" Then vEtc = Strings.Left(vEtc, Len(vEtc) - 1)
            pData2 = vEtc
            pData2 = vEtc
            Dim vResult As DialogResult
            vResult = frmFTP3Add.ShowDialog(Me)
        End If
    End Sub

    ''' <summary>
    ''' The rules match the rdoWeb23 radios: A enables the day combo, B the size box, and C disables
    ''' chkFTP5Use.
    ''' </summary>
    Private Sub rdoFTP5A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFTP5A.CheckedChanged
        If rdoFTP5A.Checked Then
            comFTP5Day.Enabled = True
        Else
            comFTP5Day.Enabled = False
        End If
    End Sub

    Private Sub rdoFTP5B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFTP5B.CheckedChanged
        If rdoFTP5B.Checked Then
            txtFTP5Size.Enabled = True
        Else
            txtFTP5Size.Enabled = False
        End If
    End Sub

    Private Sub rdoFTP5C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoFTP5C.CheckedChanged
        If rdoFTP5C.Checked Then
            chkFTP5Use.Enabled = False
        Else
            chkFTP5Use.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' frmFTP5Type opens modally with this form as owner, and no shared fields are prepared first.
    ''' </summary>
    Private Sub btnFTP5LogType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFTP5LogType.Click
        frmFTP5Type.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' This is the same right-click pattern, with four commands hidden unless a row is selected.
    ''' Unlike lvWeb28_MouseUp, it does not set the toggle command's caption to match the row.
    ''' </summary>
    Private Sub lvFTP10_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvFTP10.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then
            mnuFTP10Del.Visible = False
            mnuFTP10Edit.Visible = False
            mnuFTP10Use.Visible = False
            mnuFTP10Line.Visible = False
            If lvFTP10.Items.Count > 0 AndAlso lvFTP10.SelectedItems.Count > 0 Then
                mnuFTP10Del.Visible = True
                mnuFTP10Edit.Visible = True
                mnuFTP10Use.Visible = True
                mnuFTP10Line.Visible = True
            End If
            mnuFTP10.Show(sender, e.Location)
        End If
    End Sub

    ''' <summary>
    ''' This is the same toggle as mnuWeb28Use_Click, applied to column 1 of lvFTP10.
    ''' </summary>
    Private Sub mnuFTP10Use_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFTP10Use.Click
        If lvFTP10.Items.Count > 0 AndAlso lvFTP10.SelectedItems.Count > 0 Then
            Dim vState As String
            vState = lvFTP10.SelectedItems(0).SubItems(1).Text
            If vState = "사용" Then
                vState = "사용 안 함"
            Else
                vState = "사용"
            End If
            lvFTP10.SelectedItems(0).SubItems(1).Text = vState
        End If
    End Sub

    ''' <summary>
    ''' vColor is never assigned, so the node gets the default Color value. This clears the light
    ''' gray set in tvLeft_LostFocus, and the node takes the tree's own colors again.
    ''' </summary>
    Private Sub tvLeft_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tvLeft.GotFocus
        Dim vColor As System.Drawing.Color
        If Not IsNothing(tvLeft.SelectedNode) Then
            tvLeft.SelectedNode.BackColor = vColor
        End If
    End Sub

    ''' <summary>
    ''' The selected node is painted light gray while the tree lacks focus, so it stays marked while
    ''' the user works elsewhere on the form.
    ''' </summary>
    Private Sub tvLeft_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tvLeft.LostFocus
        If Not IsNothing(tvLeft.SelectedNode) Then
            tvLeft.SelectedNode.BackColor = Color.LightGray
        End If
    End Sub

    ''' <summary>
    ''' funBindCheck returns a state code, which is mapped to a status label. Code 4 gives "충돌됨", 5
    ''' gives "중지됨", and any other code, such as the 3 that funBindCheck returns when it finds no
    ''' clash, gives "시작됨". The check must run before RowFilter is set below, because funBindCheck
    ''' sets and then clears that same filter.
    ''' </summary>
    Private Sub mnuwebWeb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuwebWeb1.Click, mnuweb2Site1.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vidx As Integer, vi As Integer, vItemcnt As Integer, vsite_idx As Integer
        Dim vnode As TreeNode = tvLeft.SelectedNode, vsite As String
        vsite = vnode.Text
        Dim vbc As Integer
        Dim vba As String
        vbc = funBindCheck(vsite)
        If vbc = 4 Then
            vba = "충돌됨"
        ElseIf vbc = 5 Then  ' 5 중지
            vba = "중지됨"
        Else
            vba = "시작됨"
        End If

        ' The filter selects every web and FTP row of this site. Single quotes in the name are
        ' doubled so that a name such as a'b stays a valid filter literal.
        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "'"
        vItemcnt = vdgView.Count
        If vItemcnt > 0 Then
            ' The label goes into every matching row, and the node's icon index is set to the same
            ' code. The menu items change only when at least one row matched; with no match, the
            ' icon and the menus stay as they were.
            For vi = 0 To vItemcnt - 1 Step 1
                vdgView(vi)("State") = vba
            Next
            vnode.SelectedImageIndex = vbc
            vnode.ImageIndex = vbc

            mnuwebWeb2.Enabled = False
            mnuweb2Site2.Enabled = False
            mnuwebWeb1.Enabled = True
            mnuweb2Site1.Enabled = True
            mnuwebWeb3.Enabled = True
            mnuweb2Site3.Enabled = True

        End If
        ' The filter is cleared so that later code sees all rows. Setting SelectedNode to the
        ' parent and back makes two selection changes, so the tree's selection events fire again
        ' for this node with its new state.
        vdgView.RowFilter = ""
        tvLeft.SelectedNode = vnode.Parent
        tvLeft.SelectedNode = vnode

    End Sub

    ''' <summary>
    ''' Stopping needs no binding check: every matching row gets "중지됨" and the icon is set to 5, the
    ''' code the other handlers map to that label. Afterwards the start items are the only ones
    ''' enabled in this menu group.
    ''' </summary>
    Private Sub mnuwebWeb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuwebWeb3.Click, mnuweb2Site3.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vidx As Integer, vi As Integer, vItemcnt As Integer, vsite_idx As Integer
        Dim vnode As TreeNode = tvLeft.SelectedNode, vsite As String
        vsite_idx = Val(vnode.Tag)
        vsite = vnode.Text

        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "'"
        vItemcnt = vdgView.Count
        If vItemcnt > 0 Then
            For vi = 0 To vItemcnt - 1 Step 1
                vdgView(vi)("State") = "중지됨"
            Next
            vnode.SelectedImageIndex = 5  ' 중지
            vnode.ImageIndex = 5   ' 중지

            mnuwebWeb2.Enabled = True
            mnuweb2Site2.Enabled = True
            mnuwebWeb1.Enabled = False
            mnuweb2Site1.Enabled = False
            mnuwebWeb3.Enabled = False
            mnuweb2Site3.Enabled = False

        End If
        vdgView.RowFilter = ""
        tvLeft.SelectedNode = vnode.Parent
        tvLeft.SelectedNode = vnode

    End Sub

    ''' <summary>
    ''' The steps match mnuwebWeb1_Click: the site gets the state funBindCheck reports, then start
    ''' is disabled and restart and stop are enabled.
    ''' </summary>
    Private Sub mnuwebWeb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuwebWeb2.Click, mnuweb2Site2.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vidx As Integer, vi As Integer, vItemcnt As Integer, vsite_idx As Integer
        Dim vnode As TreeNode = tvLeft.SelectedNode, vsite As String
        vsite = vnode.Text

        Dim vbc As Integer
        Dim vba As String
        vbc = funBindCheck(vsite)
        If vbc = 4 Then
            vba = "충돌됨"
        ElseIf vbc = 5 Then  ' 5 중지
            vba = "중지됨"
        Else
            vba = "시작됨"
        End If

        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "'"
        vItemcnt = vdgView.Count
        If vItemcnt > 0 Then
            For vi = 0 To vItemcnt - 1 Step 1
                vdgView(vi)("State") = vba
            Next
            vnode.SelectedImageIndex = vbc
            vnode.ImageIndex = vbc

            mnuwebWeb2.Enabled = False
            mnuweb2Site2.Enabled = False
            mnuwebWeb1.Enabled = True
            mnuweb2Site1.Enabled = True
            mnuwebWeb3.Enabled = True
            mnuweb2Site3.Enabled = True

        End If
        vdgView.RowFilter = ""
        tvLeft.SelectedNode = vnode.Parent
        tvLeft.SelectedNode = vnode

    End Sub

    ''' <summary>
    ''' This is the FTP counterpart of the web start handlers. The state check and row update are
    ''' the same, but the mnuftp menu items are switched.
    ''' </summary>
    Private Sub mnuftp2SiteRestart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftpSite1.Click, mnuftp2SiteRestart.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vidx As Integer, vi As Integer, vItemcnt As Integer, vsite_idx As Integer
        Dim vnode As TreeNode = tvLeft.SelectedNode, vsite As String
        vsite = vnode.Text

        Dim vbc As Integer
        Dim vba As String
        vbc = funBindCheck(vsite)
        If vbc = 4 Then
            vba = "충돌됨"
        ElseIf vbc = 5 Then  ' 5 중지
            vba = "중지됨"
        Else
            vba = "시작됨"
        End If

        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "'"
        vItemcnt = vdgView.Count
        If vItemcnt > 0 Then
            For vi = 0 To vItemcnt - 1 Step 1
                vdgView(vi)("State") = vba
            Next
            vnode.SelectedImageIndex = vbc
            vnode.ImageIndex = vbc


            mnuftpSite2.Enabled = False
            mnuftp2SiteStart.Enabled = False
            mnuftpSite1.Enabled = True
            mnuftp2SiteRestart.Enabled = True
            mnuftpSite3.Enabled = True
            mnuftp2SiteStop.Enabled = True

        End If
        vdgView.RowFilter = ""
        tvLeft.SelectedNode = vnode.Parent
        tvLeft.SelectedNode = vnode


    End Sub

    ''' <summary>
    ''' The steps are identical to mnuftp2SiteRestart_Click, so starting and restarting leave the
    ''' FTP site and its menus in the same state.
    ''' </summary>
    Private Sub mnuftp2SiteStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftpSite2.Click, mnuftp2SiteStart.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vidx As Integer, vi As Integer, vItemcnt As Integer, vsite_idx As Integer
        Dim vnode As TreeNode = tvLeft.SelectedNode, vsite As String
        vsite = vnode.Text

        Dim vbc As Integer
        Dim vba As String
        vbc = funBindCheck(vsite)
        If vbc = 4 Then
            vba = "충돌됨"
        ElseIf vbc = 5 Then  ' 5 중지
            vba = "중지됨"
        Else
            vba = "시작됨"
        End If

        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "'"
        vItemcnt = vdgView.Count
        If vItemcnt > 0 Then
            For vi = 0 To vItemcnt - 1 Step 1
                vdgView(vi)("State") = vba
            Next
            vnode.SelectedImageIndex = vbc
            vnode.ImageIndex = vbc

            mnuftpSite2.Enabled = False
            mnuftp2SiteStart.Enabled = False
            mnuftpSite1.Enabled = True
            mnuftp2SiteRestart.Enabled = True
            mnuftpSite3.Enabled = True
            mnuftp2SiteStop.Enabled = True
        End If
        vdgView.RowFilter = ""
        tvLeft.SelectedNode = vnode.Parent
        tvLeft.SelectedNode = vnode

    End Sub

    ''' <summary>
    ''' This is the FTP counterpart of mnuwebWeb3_Click: the stopped label, icon 5, and only the
    ''' start items left enabled.
    ''' </summary>
    Private Sub mnuftp2SiteStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftpSite3.Click, mnuftp2SiteStop.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vidx As Integer, vi As Integer, vItemcnt As Integer, vsite_idx As Integer
        Dim vnode As TreeNode = tvLeft.SelectedNode, vsite As String
        vsite_idx = Val(vnode.Tag)
        vsite = vnode.Text

        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "'"
        vItemcnt = vdgView.Count
        If vItemcnt > 0 Then
            For vi = 0 To vItemcnt - 1 Step 1
                vdgView(vi)("State") = "중지됨"
            Next
            vnode.SelectedImageIndex = 5  ' 중지
            vnode.ImageIndex = 5   ' 중지

            mnuftpSite2.Enabled = True
            mnuftp2SiteStart.Enabled = True
            mnuftpSite1.Enabled = False
            mnuftp2SiteRestart.Enabled = False
            mnuftpSite3.Enabled = False
            mnuftp2SiteStop.Enabled = False

        End If
        vdgView.RowFilter = ""
        tvLeft.SelectedNode = vnode.Parent
        tvLeft.SelectedNode = vnode

    End Sub

    ''' <summary>
    ''' Returns 4 when another site-level row (empty name) has a value2 that clashes with this
    ''' site's value2, and 3 otherwise; no other value is returned. The site's own row is found by
    ''' site name and empty name, and its idx keeps that row out of the comparison. When no such row
    ''' exists, or its value2 is empty, no comparison is made and 3 is returned. vdgView.RowFilter
    ''' is left empty on return.
    ''' </summary>
    Private Function funBindCheck(ByVal vsite As String) As Integer
        Dim vidx As Integer
        Dim sValue As String = ""
        Dim vcnt1, vcnt3, idx As Integer
        Dim vBind As Boolean = False
        Dim ar_src() As String
        Dim ar_tar() As String
        Dim vState As Integer = 3

        ' The filter matches this site's web or FTP rows whose name is empty, and only the first
        ' match is used.
        vdgView.RowFilter = "(part='web' or part='ftp') and site='" & Replace(vsite, "'", "''") & "' and name=''"
        If vdgView.Count > 0 Then
            vidx = vdgView(0)("idx")
            sValue = vdgView(0)("value2").ToString
            ' value2 is split on "|". Fields 0 to 3 are compared below, so a non-empty value2
            ' must hold at least four fields.
            ar_src = Split(sValue, "|")
        Else
            ' With no row found, four empty fields are allocated and sValue stays empty, so the
            ' comparison block below is skipped.
            ReDim ar_src(3)
        End If
        vdgView.RowFilter = ""

        If sValue <> "" Then

            ' The idx condition excludes the site's own row. Every other site-level web and FTP
            ' row is compared, whatever its site name.
            vdgView.RowFilter = "(part='web' or part='ftp') and name='' and idx<>" & vidx & ""
            vcnt1 = vdgView.Count
            If vcnt1 > 0 Then
                For idx = 0 To vcnt1 - 1 Step 1
                    ar_tar = Split(vdgView(idx)("value2").ToString, "|")
                    ' Field 0 must match first. A target value2 without "|" splits into a single
                    ' field and is skipped. If either side has "*" in field 3, only fields 1 and 2
                    ' must also match. For example, "a|b|c|*" clashes with "a|b|c|d", while
                    ' "a|b|c|d" against "a|b|c|e" does not. The first clash ends the loop.
                    If ar_tar.Length > 1 AndAlso ar_src(0) = ar_tar(0) Then  'link
                        'IPv4 IPv6
                        If ar_src(3) = "*" Or ar_tar(3) = "*" Then
                            If ar_src(2) = ar_tar(2) And ar_src(1) = ar_tar(1) Then
                                vBind = True
                                vState = 4
                                Exit For
                            End If
                        Else
                            ' Without "*", fields 3, 2 and 1 must all match, as when a site is added.
                            If ar_src(3) = ar_tar(3) And ar_src(2) = ar_tar(2) And ar_src(1) = ar_tar(1) Then
                                vBind = True
                                vState = 4 ' 충돌됨
                                Exit For
                            End If
                        End If

                    End If
                Next
            End If
            vdgView.RowFilter = ""

        End If
        Return vState

    End Function

    ''' <summary>
    ''' This is the Web32 counterpart of the FTP allow and deny handlers: it opens frmWeb32Add with
    ''' pName "1", and the deny handler below uses "3".
    ''' </summary>
    Private Sub mnuWeb32Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb32Add.Click
        pName = "1"
        pData = ""
        pData2 = ""
        Dim vResult As DialogResult
        vResult = frmWeb32Add.ShowDialog(Me)
    End Sub

    Private Sub mnuWeb32Deny_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb32Deny.Click
        pName = "3"
        pData = ""
        pData2 = ""
        Dim vResult As DialogResult
        vResult = frmWeb32Add.ShowDialog(Me)
    End Sub

    Private Sub mnuWeb32Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuWeb32Del.Click
        subLVWebDel(lvWeb32, "IP 주소 및 도메인 제한")
        ' If a row is still selected after subLVWebDel, MsgBox asks for confirmation. Only a
        ' result of 6, the value MsgBox returns for Yes, removes the first selected row; No and
        ' Cancel leave it in place.
        If lvWeb32.Items.Count > 0 AndAlso lvWeb32.SelectedItems.Count > 0 Then
            Dim vresult As Integer
            vresult = MsgBox("선택한 제한 제거하시겠습니까?", vbYesNoCancel + vbInformation, "IP 주소 및 도메인 제한")
            If vresult = 6 Then lvWeb32.SelectedItems(0).Remove()  '예
        End If
    End Sub

End Class
