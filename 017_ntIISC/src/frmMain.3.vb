' Handles the frmMain actions that save and edit site settings held in the shared DataView
' vdgView, whose rows carry idx, site, part, name, value1 and value2 columns. Each handler narrows
' vdgView with a RowFilter, reads or writes the first matching row, then clears the filter so
' later callers see the whole table again. Settings pass to and from modal dialogs through the
' shared fields pName, pData and pData2: a handler fills them, calls ShowDialog, and on OK or Yes
' reads back what the dialog left in pData. List-view helpers give the per-page lists one add,
' edit and delete flow. The binding handlers also mark a site's tree node when another site has a
' matching binding.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the settings string for the FTP page chosen by vActiveSel. If the string differs from
    ''' vActiveValue, it asks whether to keep the change and writes it into Value1 of the active
    ''' row. A vActiveidx of 0 means no row is active, so nothing is built or saved.
    ''' </summary>
    Private Sub subItemSaveFTP()
        If vActiveidx = 0 Then
        Else
            ' Matches rows with the active idx in the web or ftp part that have a non-empty name,
            ' which excludes a site's root row (name=''), used by the handlers below.
            vdgView.RowFilter = "idx=" & vActiveidx & " and (Part='web' or part='ftp') and name<>''"
            If vdgView.Count > 0 Then
                Dim vValue As String = ""
                Dim vSVal As String = ""

                ' Each case serialises one page, and its field order is the layout stored in
                ' Value1 for that page. Most pages join their fields with Chr(19).
                Select Case vActiveSel
                    Case 0
                        vValue = funlvSaveCheck(lvFtp1, False)

                    Case 1
                        ' Example: SSL index 2, rdoFTP2B checked and chkFTP2E clear give "2"
                        ' Chr(19) "1" Chr(19) "0". With nothing selected in the combo,
                        ' SelectedIndex -1 is stored as "-1".
                        vValue = comFTP2SSL.SelectedIndex & Chr(19)
                        If rdoFTP2A.Checked Then
                            vValue &= "0" & Chr(19)
                        ElseIf rdoFTP2B.Checked Then
                            vValue &= "1" & Chr(19)
                        Else
                            vValue &= "2" & Chr(19)
                        End If
                        If chkFTP2E.Checked Then
                            vValue &= "1"
                        Else
                            vValue &= "0"
                        End If

                    Case 2
                        vValue = funlvSaveCheck(lvFTP3, False)

                    Case 3
                        ' Four flags in fixed order: the radio pair as 0 or 1, then three check
                        ' boxes. vValue starts empty, so the &= appends build the whole string.
                        If rdoFTP4A1.Checked Then
                            vValue &= "0" & Chr(19)
                        Else
                            vValue &= "1" & Chr(19)
                        End If

                        If chkFTP4B1.Checked Then
                            vValue &= "1" & Chr(19)
                        Else
                            vValue &= "0" & Chr(19)
                        End If

                        If chkFTP4B2.Checked Then
                            vValue &= "1" & Chr(19)
                        Else
                            vValue &= "0" & Chr(19)
                        End If

                        If chkFTP4B3.Checked Then
                            vValue &= "1"
                        Else
                            vValue &= "0"
                        End If

                    Case 4
                        ' This page uses "|" between fields and starts with a constant "0" field.
                        ' Trim on the integer SelectedIndex values turns them into text.
                        vValue = "0|"
                        vValue &= Trim(txtFTP5Dir.Text) & "|"
                        vValue &= Trim(comFTP5Encode.SelectedIndex) & "|"
                        If rdoFTP5A.Checked Then
                            vValue &= "0" & "|"
                        ElseIf rdoFTP5B.Checked Then
                            vValue &= "1" & "|"
                        Else
                            vValue &= "2" & "|"
                        End If
                        vValue &= Trim(comFTP5Day.SelectedIndex) & "|"
                        vValue &= Trim(txtFTP5Size.Text) & "|"
                        If chkFTP5Use.Checked Then
                            vValue &= "1" & "|"
                        Else
                            vValue &= "0" & "|"
                        End If

                        ' The "|" section always ends with a trailing "|", so splitting it yields
                        ' an empty last field. The button's tag follows as a separate Chr(19)
                        ' section.
                        vValue = vValue & Chr(19) & btnFTP5LogType.Tag

                    Case 5
                        If chkFTP6A1.Checked Then
                            vValue = "1" & Chr(19)
                        Else
                            vValue = "0" & Chr(19)
                        End If

                        If chkFTP6A2.Checked Then
                            vValue &= "1" & Chr(19)
                        Else
                            vValue &= "0" & Chr(19)
                        End If

                        If chkFTP6A3.Checked Then
                            vValue &= "1" & Chr(19)
                        Else
                            vValue &= "0" & Chr(19)
                        End If

                        ' CR LF pairs in the multi-line texts become "<br>", so each text stays a
                        ' single field. Leading and trailing spaces are trimmed first.
                        vValue &= Replace(Trim(txtFTP6Banner.Text), Chr(13) & Chr(10), "<br>") & Chr(19)
                        vValue &= Replace(Trim(txtFTP6Start.Text), Chr(13) & Chr(10), "<br>") & Chr(19)
                        vValue &= Replace(Trim(txtFTP6End.Text), Chr(13) & Chr(10), "<br>") & Chr(19)
                        vValue &= Replace(Trim(txtFTP6Cnn.Text), Chr(13) & Chr(10), "<br>")

                    Case 6
                        vValue = Trim(txtFTP7Port.Text) & Chr(19)
                        vValue &= Trim(txtFTP7IP.Text)

                    Case 7
                        ' The checked radio button gives option 0 to 4. When none is checked the
                        ' value is "0", the same as the first option.
                        If rdoFTP81.Checked Then
                            vValue = "0"
                        ElseIf rdoFTP82.Checked Then
                            vValue = "1"
                        ElseIf rdoFTP83.Checked Then
                            vValue = "2"
                        ElseIf rdoFTP84.Checked Then
                            vValue = "3"
                        ElseIf rdoFTP85.Checked Then
                            vValue = "4"
                        Else
                            vValue = "0"
                        End If

                    ' Page 8 builds nothing, so vValue stays empty and the save prompt below is
                    ' skipped.
                    Case 8

                    Case 9
                        vValue = funlvSaveCheck(lvFTP10, False)

                End Select

                ' An empty or unchanged value never prompts. Only a Yes answer writes, and No
                ' leaves the row as it was.
                If vValue <> "" And vActiveValue <> vValue Then
                    Dim vAns As Integer = MsgBox("변경 내용이 손실됩니다. 변경 내용을 저장하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "메시지")
                    If vAns = vbYes Then
                        vdgView(0).Item("Value1") = vValue
                    End If
                End If

            End If

            ' Cleared whether or not a row matched, so no filter leaks to the next caller.
            vdgView.RowFilter = ""

        End If

    End Sub


    ''' <summary>
    ''' Opens the new-site dialog with pName and pData cleared, so values from an earlier dialog do
    ''' not carry over. The dialog hands its result back in those two fields.
    ''' </summary>
    Private Sub cmnuSiteAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuSiteAdd.Click, dmnuSiteAdd.Click
        '사이트 등록 폼 실행
        pName = ""
        pData = ""

        Dim vROK As Windows.Forms.DialogResult
        vROK = frmAddWeb.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            ' The row count is the next idx, because the delete handlers renumber idx to 0..n-1.
            ' With 12 rows and pData "x", the string becomes "12x".
            Dim vLast As Integer = vdgView.Table.Rows.Count

            pData = vLast & pData

            subWebSiteAdd(pName, pData)

        End If

    End Sub

    ''' <summary>
    ''' Same flow as cmnuSiteAdd_Click for an FTP site, with pData2 carried as a third value from
    ''' the dialog.
    ''' </summary>
    Private Sub cmnuFTPAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuFTPAdd.Click, dmnuFTPAdd.Click
        '사이트 등록 폼 실행
        pName = ""
        pData = ""
        pData2 = ""

        Dim vROK As Windows.Forms.DialogResult
        vROK = frmAddFTP.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            Dim vLast As Integer = vdgView.Table.Rows.Count

            pData = vLast & pData

            subFTPSiteAdd(pName, pData, pData2)

        End If

    End Sub

    Private Sub mnuwebDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuwebDel.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        ' OkCancel (1) plus AbortRetryIgnore (2) is style 3, YesNoCancel, which is why the answer
        ' is compared with vbYes.
        Dim vAns As Integer = MsgBox("선택한 사이트를 제거하시겠습니까?", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Information, "제거 확인")

        If vAns = vbYes Then
            Dim vSite As String
            Dim vi, vcnt As Integer
            Dim vPnode As TreeNode

            vSite = tvLeft.SelectedNode.Text
            ' Quotes in the node text are doubled for the filter literal: a'b becomes 'a''b'.
            vdgView.RowFilter = "site='" & Replace(vSite, "'", "''") & "'"
            vcnt = vdgView.Count

            If vcnt > 0 Then
                ' Each Delete drops the row from the filtered view and the next match moves to
                ' index 0. Deleting item 0 vcnt times therefore removes every row of the site.
                For vi = 0 To vcnt - 1
                    vdgView(0).Delete()
                Next
            End If

            vdgView.RowFilter = ""
            ' The rows after the removed site move up, so each row's idx is its position again.
            For vi = 0 To vdgView.Table.Rows.Count - 1
                vdgView.Table.Rows(vi)("idx") = vi
            Next

            ' The parent is read before Remove, so the selection moves to it instead of being left
            ' empty.
            vPnode = tvLeft.SelectedNode.Parent
            tvLeft.SelectedNode.Remove()
            tvLeft.SelectedNode = vPnode

        End If

    End Sub

    ''' <summary>
    ''' Same removal as mnuwebDel_Click, reached from the FTP menu; it deletes every row whose site
    ''' equals the selected node text.
    ''' </summary>
    Private Sub mnuftpDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuftpDel.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub

        Dim vAns As Integer = MsgBox("선택한 사이트를 제거하시겠습니까?", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Information, "제거 확인")

        If vAns = vbYes Then
            Dim vSite As String
            Dim vi, vcnt As Integer
            Dim vPnode As TreeNode

            vSite = tvLeft.SelectedNode.Text
            vdgView.RowFilter = "site='" & Replace(vSite, "'", "''") & "'"
            vcnt = vdgView.Count

            If vcnt > 0 Then
                For vi = 0 To vcnt - 1
                    vdgView(0).Delete()
                Next
            End If

            vdgView.RowFilter = ""
            ' Renumbering keeps idx equal to table position, which the add handlers rely on when
            ' they use the row count as the next idx.
            For vi = 0 To vdgView.Table.Rows.Count - 1
                vdgView.Table.Rows(vi)("idx") = vi
            Next

            vPnode = tvLeft.SelectedNode.Parent
            tvLeft.SelectedNode.Remove()
            tvLeft.SelectedNode = vPnode

        End If

    End Sub

    ''' <summary>
    ''' The guards ensure a node and a list item are selected, because the double-click handler is
    ''' called directly with Nothing as sender and event args.
    ''' </summary>
    Private Sub mnuweb2Open_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuweb2Open.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub
        If lvWeb.SelectedItems.Count < 1 Then Exit Sub

        lvWeb_MouseDoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' FTP list version of the same guarded call to the double-click handler.
    ''' </summary>
    Private Sub mnuftp2Open_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuftp2Open.Click
        If IsNothing(tvLeft.SelectedNode) Then Exit Sub
        If lvFTP.SelectedItems.Count < 1 Then Exit Sub

        lvFTP_MouseDoubleClick(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Edits the bindings of the selected site's root row (name=''). value2 holds the full binding
    ''' text passed to frmWebBind, and fields 1 to 4 of the "|"-separated value1 copy its first
    ''' binding. After saving, the node image becomes 4 if another web or FTP root row has a
    ''' matching first binding, otherwise 3.
    ''' </summary>
    Private Sub linkWebBind_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuwebBinding.Click, mnuweb2Binding.Click
        Dim vcnt, vid As Integer
        Dim val1, val2 As String
        Dim vsplit As String()
        Dim vROK As Windows.Forms.DialogResult
        Dim vsite As String

        val2 = ""
        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
            val2 = vdgView(0).Item("value2").ToString
        End If

        ' Empty values default to "||||", which is five empty fields, so indexes 0 to 4 of vsplit
        ' exist when they are overwritten.
        If val1 = "" Then val1 = "||||"
        If val2 = "" Then val2 = "||||"

        vdgView.RowFilter = ""

        vsplit = Split(val1, "|")

        ' One-element placeholders. If the dialog returns no data, vsp2 keeps length 1 and the
        ' matching check below is skipped.
        Dim vsp1(0) As String
        Dim vsp2(0) As String

        ' pName carries the row's idx, converted to text, and pData the current value2. The dialog
        ' leaves its result in pData.
        pName = vid
        pData = val2

        vROK = frmWebBind.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            'Web Site 바인딩 정보 / CMD Tag
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                If pData <> "" Then
                    vsp1 = Split(pData, Chr(19))

                    ' Only the first Chr(19) segment reaches value1. Example: value1 "s|a|b|c|d"
                    ' with first segment "p|q|r|t" becomes "s|p|q|r|t"; field 0 and any field
                    ' after 4 are kept.
                    vsp2 = Split(vsp1(0), "|")

                    vsplit(1) = vsp2(0)
                    vsplit(2) = vsp2(1)
                    vsplit(3) = vsp2(2)
                    vsplit(4) = vsp2(3)

                    vdgView(0).Item("value1") = Join(vsplit, "|")

                End If

                ' value2 is written even when pData is empty, so an empty result clears the stored
                ' bindings.
                vdgView(0).Item("value2") = pData

            End If

            vdgView.RowFilter = ""

            ' The comparison runs only when the first binding has exactly four fields.
            If vsp2.Length = 4 Then
                Dim vtemp As String()
                Dim vsite1 As String = vsp2(3)
                Dim vval1 As String = vsp2(2)
                Dim vval2 As String = vsp2(1)

                Dim vNode As Integer = 3
                Dim v3 As Boolean = False

                ' Selects the root rows of every other web and FTP site; each one's value2 is
                ' split on "|" and compared field by field with the new binding.
                vdgView.RowFilter = "(part='web' or part='ftp') and name='' and idx<>" & vid & ""
                vcnt = vdgView.Count

                If vcnt > 0 Then
                    Dim vi As Integer
                    For vi = 0 To vcnt - 1
                        vtemp = Split(vdgView(vi).Item("value2").ToString, "|")

                        If vtemp.Length > 1 Then
                            If vsp2(0) = vtemp(0) Then
                                ' Fields 0 to 2 must be equal, and field 3 must be equal unless
                                ' either side is "*". Example: new "a|b|c|*" against "a|b|c|x"
                                ' matches and gives image 4, while "a|b|c|x" against "a|b|c|y"
                                ' does not.
                                If vsite1 = "*" Or vtemp(3) = "*" Then
                                    If vval1 = vtemp(2) And vval2 = vtemp(1) Then
                                        v3 = True
                                        vNode = 4
                                        Exit For
                                    End If
                                Else
                                    If vsite1 = vtemp(3) And vval1 = vtemp(2) And vval2 = vtemp(1) Then
                                        v3 = True
                                        vNode = 4
                                        Exit For
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If

                vdgView.RowFilter = ""
                ' Image 3 is set when nothing matches, so an earlier 4 goes back to 3 once the
                ' match is gone.
                tvLeft.SelectedNode.ImageIndex = vNode
                tvLeft.SelectedNode.SelectedImageIndex = vNode
            End If

        End If

    End Sub

    ''' <summary>
    ''' Loads value1 of the selected site's root row into pData, shows frmwebSite, and on OK or Yes
    ''' writes pData back to the row with that idx. The handlers below repeat this load, dialog and
    ''' write-back flow with other dialogs.
    ''' </summary>
    Private Sub linkWebSetbase_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuweb2SetBase.Click
        Dim vid, vcnt As Integer
        Dim val1 As String
        Dim vsite As String
        Dim vROK As Windows.Forms.DialogResult

        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
        End If

        vdgView.RowFilter = ""

        pName = ""
        pData = val1

        vROK = frmwebSite.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                ' An empty pData after the dialog leaves value1 untouched.
                If pData <> "" Then
                    vdgView(0).Item("value1") = pData
                End If
            End If

            vdgView.RowFilter = ""

        End If

    End Sub

    ''' <summary>
    ''' Same flow with frmWebSiteHigh. It edits the same value1 as linkWebSetbase_LinkClicked, so
    ''' both dialogs read and write one stored string.
    ''' </summary>
    Private Sub linkWebSetHigh_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuwebWebSet.Click, mnuweb2SiteSet.Click
        Dim vid, vcnt As Integer
        Dim val1 As String
        Dim vsite As String
        Dim vROK As Windows.Forms.DialogResult

        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
        End If

        vdgView.RowFilter = ""

        pName = ""
        pData = val1

        vROK = frmWebSiteHigh.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                If pData <> "" Then
                    vdgView(0).Item("value1") = pData
                End If
            End If

            vdgView.RowFilter = ""

        End If

    End Sub

    ''' <summary>
    ''' Same flow with frmWebBlock, again on value1 of the site's root row.
    ''' </summary>
    Private Sub linkWebLimit_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuweb2SiteLimit.Click
        Dim vid, vcnt As Integer
        Dim val1 As String
        Dim vsite As String
        Dim vROK As Windows.Forms.DialogResult

        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
        End If

        vdgView.RowFilter = ""

        pName = ""
        pData = val1

        vROK = frmWebBlock.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                If pData <> "" Then
                    vdgView(0).Item("value1") = pData
                End If
            End If

            vdgView.RowFilter = ""

        End If

    End Sub

    ''' <summary>
    ''' FTP counterpart of linkWebBind_LinkClicked using frmFTPBind; it differs only in padding
    ''' vsplit to five fields.
    ''' </summary>
    Private Sub linkFTPBind_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftpBinding.Click, mnuftp2Binding.Click
        Dim vcnt, vid As Integer
        Dim val1, val2 As String
        Dim vsplit As String()
        Dim vROK As Windows.Forms.DialogResult
        Dim vsite As String

        val2 = ""
        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
            val2 = vdgView(0).Item("value2").ToString
        End If

        vdgView.RowFilter = ""

        ' vsplit(1) to vsplit(4) are overwritten below, so vsplit is extended to five fields
        ' when val1 has fewer.
        vsplit = Split(val1, "|")
        If vsplit.Length < 5 Then ReDim Preserve vsplit(4)

        Dim vsp1(0) As String
        Dim vsp2(0) As String

        pName = vid
        pData = val2

        vROK = frmFTPBind.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            'FTP Site 바인딩 정보
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                If pData <> "" Then
                    vsp1 = Split(pData, Chr(19))

                    vsp2 = Split(vsp1(0), "|")

                    vsplit(1) = vsp2(0)
                    vsplit(2) = vsp2(1)
                    vsplit(3) = vsp2(2)
                    vsplit(4) = vsp2(3)

                    vdgView(0).Item("value1") = Join(vsplit, "|")

                End If

                vdgView(0).Item("value2") = pData

            End If

            vdgView.RowFilter = ""

            ' Same matching check as the web handler, and web and FTP root rows are compared with
            ' each other.
            If vsp2.Length = 4 Then
                Dim vtemp As String()
                Dim vsite1 As String = vsp2(3)
                Dim vval1 As String = vsp2(2)
                Dim vval2 As String = vsp2(1)

                Dim vNode As Integer = 3
                Dim v3 As Boolean = False

                vdgView.RowFilter = "(part='web' or part='ftp') and name='' and idx<>" & vid & ""
                vcnt = vdgView.Count

                If vcnt > 0 Then
                    Dim vi As Integer
                    For vi = 0 To vcnt - 1
                        vtemp = Split(vdgView(vi).Item("value2").ToString, "|")

                        If vtemp.Length > 1 Then
                            If vsp2(0) = vtemp(0) Then
                                If vsite1 = "*" Or vtemp(3) = "*" Then
                                    If vval1 = vtemp(2) And vval2 = vtemp(1) Then
                                        v3 = True
                                        vNode = 4
                                        Exit For
                                    End If
                                Else
                                    If vsite1 = vtemp(3) And vval1 = vtemp(2) And vval2 = vtemp(1) Then
                                        v3 = True
                                        vNode = 4
                                        Exit For
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If

                vdgView.RowFilter = ""
                tvLeft.SelectedNode.ImageIndex = vNode
                tvLeft.SelectedNode.SelectedImageIndex = vNode
            End If

        End If

    End Sub

    ''' <summary>
    ''' Same load, dialog and write-back flow on value1, using frmFTPSite.
    ''' </summary>
    Private Sub linkFTPSetBase_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftp2SetBase.Click
        Dim vid, vcnt As Integer
        Dim val1 As String
        Dim vsite As String
        Dim vROK As Windows.Forms.DialogResult

        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
        End If

        vdgView.RowFilter = ""

        pName = ""
        pData = val1

        vROK = frmFTPSite.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                If pData <> "" Then
                    vdgView(0).Item("value1") = pData
                End If
            End If

            vdgView.RowFilter = ""

        End If

    End Sub

    ''' <summary>
    ''' Same flow with frmFTPSiteHigh, writing to the same value1 as linkFTPSetBase_LinkClicked.
    ''' </summary>
    Private Sub linkFTPSetHeigh_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuftpSiteSet.Click, mnuftp2SiteSet.Click
        Dim vid, vcnt As Integer
        Dim val1 As String
        Dim vsite As String
        Dim vROK As Windows.Forms.DialogResult

        val1 = ""
        vid = 0

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name=''"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val1 = vdgView(0).Item("value1").ToString
        End If

        vdgView.RowFilter = ""

        pName = ""
        pData = val1

        vROK = frmFTPSiteHigh.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                If pData <> "" Then
                    vdgView(0).Item("value1") = pData
                End If
            End If

            vdgView.RowFilter = ""

        End If

    End Sub

    ''' <summary>
    ''' Clears the shared fields so the dialog opens as a new entry, then shows it; the dialog
    ''' result is not used here.
    ''' </summary>
    Private Sub subLVWebAdd(ByVal vform As Form)
        pName = ""
        pData = ""
        pData2 = ""

        Dim vROK As Windows.Forms.DialogResult
        vROK = vform.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Passes the selected item's columns to the dialog: column 0 in pName, column 1 in pData, and
    ''' column 2 in pData2 when it exists. It does nothing when the list is empty or nothing is
    ''' selected.
    ''' </summary>
    Private Sub subLVWebEdit(ByVal lv As ListView, ByVal vform As Form)

        If lv.Items.Count < 1 Then Exit Sub
        If lv.SelectedItems.Count < 1 Then Exit Sub

        pName = lv.SelectedItems.Item(0).SubItems(0).Text
        pData = lv.SelectedItems.Item(0).SubItems(1).Text

        ' With only two columns, pData2 is not reset and keeps whatever an earlier call left in
        ' it.
        If lv.SelectedItems.Item(0).SubItems.Count >= 3 Then
            pData2 = lv.SelectedItems.Item(0).SubItems(2).Text
        End If

        Dim vROK As Windows.Forms.DialogResult
        vROK = vform.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Removes the first selected item from the list view after a Yes answer, with vName filling
    ''' the prompt text. vdgView is not touched here.
    ''' </summary>
    Private Sub subLVWebDel(ByVal lv As ListView, ByVal vName As String)
        If lv.Items.Count < 1 Then Exit Sub
        If lv.SelectedItems.Count < 1 Then Exit Sub

        ' Style 3 (1+2) is YesNoCancel, which matches the vbYes test.
        Dim vAns As Integer = MsgBox("선택한 " & vName & "를 제거하시겠습니까?", MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore + MsgBoxStyle.Information, "제거 확인")

        If vAns = vbYes Then
            lv.SelectedItems(0).Remove()
        End If

    End Sub

#Region " 17 HTTP 응답 메뉴 "

    Private Sub lvWeb17_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb17.MouseDoubleClick

        subLVWebEdit(lvWeb17, frmWeb17Add)

    End Sub

    Private Sub lvWeb17_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb17.MouseUp
        ' On right-click, Edit, Delete and the separator are hidden first and shown again only
        ' when an item is selected. Other menu entries keep their state.
        If e.Button = Windows.Forms.MouseButtons.Right Then

            mnuWeb17Edit.Visible = False
            mnuWeb17Del.Visible = False
            mnuWeb17Line.Visible = False

            If lvWeb17.Items.Count > 0 Then
                If lvWeb17.SelectedItems.Count > 0 Then
                    mnuWeb17Edit.Visible = True
                    mnuWeb17Del.Visible = True
                    mnuWeb17Line.Visible = True

                End If
            End If

            ' e.Location is relative to the list view, so sender is passed as the control to
            ' position the menu against.
            mnuWeb17.Show(sender, e.Location)

        End If
    End Sub

    Private Sub mnuWeb17Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWeb17Add.Click

        subLVWebAdd(frmWeb17Add)

    End Sub

    ''' <summary>
    ''' Edits the HTTP response header row of the selected site, found by its name and kept in
    ''' value2 rather than value1, through frmWeb17Header.
    ''' </summary>
    Private Sub mnuWeb17Set_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWeb17Set.Click
        Dim vid, vcnt As Integer
        Dim val As String
        Dim vsite As String
        Dim vROK As Windows.Forms.DialogResult

        vid = 0
        val = ""

        vsite = tvLeft.SelectedNode.Text
        vdgView.RowFilter = "site='" & Replace(vsite, "'", "''") & "' and name='HTTP 응답 헤더'"
        vcnt = vdgView.Count

        If vcnt > 0 Then
            vid = vdgView(0).Item("idx")
            val = vdgView(0).Item("value2").ToString
        End If

        vdgView.RowFilter = ""

        pName = vid
        pData = val

        vROK = frmWeb17Header.ShowDialog(Me)

        If vROK = Windows.Forms.DialogResult.Yes Or vROK = Windows.Forms.DialogResult.OK Then
            vdgView.RowFilter = "idx=" & vid
            vcnt = vdgView.Count

            If vcnt > 0 Then
                ' Unlike the value1 handlers, pData is written even when it is empty.
                vdgView(0).Item("value2") = pData
            End If

            vdgView.RowFilter = ""

        End If

    End Sub

    Private Sub mnuWeb17Edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWeb17Edit.Click
        subLVWebEdit(lvWeb17, frmWeb17Add)
    End Sub

    Private Sub mnuWeb17Del_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWeb17Del.Click
        subLVWebDel(lvWeb17, "HTTP 응답 헤더")
    End Sub

#End Region

#Region " 23 로그 "

    ''' <summary>
    ''' Opens the log type dialog; the button is enabled only through the combo handler below.
    ''' </summary>
    Private Sub btnWeb23LogType_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWeb23LogType.Click
        frmWeb23Type.ShowDialog(Me)
    End Sub

    Private Sub comWeb23LogType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comWeb23LogType.SelectedIndexChanged
        ' Only index 2 enables the button; any other choice, including -1 with nothing selected,
        ' disables it.
        If comWeb23LogType.SelectedIndex = 2 Then
            btnWeb23LogType.Enabled = True
        Else
            btnWeb23LogType.Enabled = False
        End If

    End Sub

#End Region

#Region " 18 ISAPI  필터 메뉴 "

    ''' <summary>
    ''' Rejects a new label equal to any item's text, the edited item included, and cancels the
    ''' edit. Label editing is switched off on both paths, so it stays off until something enables
    ''' it again.
    ''' </summary>
    Private Sub lvWeb18_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles lvWeb18.AfterLabelEdit
        Dim varr As String = e.Label
        Dim v, vcnt As Integer
        Dim vStr As String = lvWeb18.SelectedItems.Item(0).SubItems.Item(0).Text

        vcnt = lvWeb18.Items.Count

        For v = 0 To vcnt - 1
            If lvWeb18.Items.Item(v).Text = varr Then
                MsgBox("이 이름을 가진 ISAPI 필터가 이미 있습니다.", MsgBoxStyle.Critical, "ISAPI 필터")
                e.CancelEdit = True
                lvWeb18.LabelEdit = False
                Exit Sub
            End If
        Next
        lvWeb18.LabelEdit = False

    End Sub

    ''' <summary>
    ''' Same right-click menu rule as lvWeb17_MouseUp, with Rename in place of the separator.
    ''' </summary>
    Private Sub lvWeb18_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb18.MouseUp
        If e.Button = Windows.Forms.MouseButtons.Right Then

            mnuWeb18Edit.Visible = False
            mnuWeb18Del.Visible = False
            mnuWeb18Rename.Visible = False

            If lvWeb18.Items.Count > 0 Then
                If lvWeb18.SelectedItems.Count > 0 Then
                    mnuWeb18Edit.Visible = True
                    mnuWeb18Del.Visible = True
                    mnuWeb18Rename.Visible = True

                End If
            End If

            mnuWeb18.Show(sender, e.Location)

        End If
    End Sub

    ''' <summary>
    ''' Opens frmWeb18Add as a new entry through the shared add helper.
    ''' </summary>
    Private Sub mnuWeb18Add_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWeb18Add.Click
        subLVWebAdd(frmWeb18Add)
    End Sub

    Private Sub lvWeb18_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvWeb18.MouseDoubleClick
        ' Double-click and the Edit menu open the same edit flow for the selected filter.
        subLVWebEdit(lvWeb18, frmWeb18Add)
    End Sub

    Private Sub mnuWeb18Edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuWeb18Edit.Click
        subLVWebEdit(lvWeb18, frmWeb18Add)
    End Sub

#End Region

End Class
