''' <summary>
''' Lets the user edit visual-effect, processor and DEP settings, and stores them in
''' frmMain.btnP3SetPerForm.Tag as one string: a header, then the three sections, each preceded by
''' Chr(17). On load the Tag is parsed to set the radio buttons, the checked list and the size
''' label. OK rebuilds the same layout from the controls, so load and OK must agree on section order
''' and on the "|" field separator. Checking preset radio A, B or C copies a stored preset array
''' into the checked list, while radio D keeps a custom per-item selection.
''' </summary>
Public Class frmP3PerForm
    ''' <summary>
    ''' Preset check states for chkListP1, one for each of 18 items. The radio handlers index
    ''' chkListP1 by these arrays, so the list needs at least 18 items.
    ''' </summary>
    Private vP1A(17) As Boolean
    Private vP1B(17) As Boolean
    Private vP1C(17) As Boolean

    Private Sub frmP3ProForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vVSet As String
        Dim vSet() As String
        Dim vSet2() As String
        Dim v As Integer
        Dim vULen As Integer
        '시각효과
        vVSet = frmMain.btnP3SetPerForm.Tag
        ' The presets are filled before rdoP1A is checked below, because checking it runs
        ' rdoP1A_CheckedChanged, which reads vP1A.
        vULen = vP1A.Length
        For v = 0 To vULen - 1
            vP1A(v) = True
            vP1B(v) = True
            vP1C(v) = False
        Next v
        ' After this line, preset A differs from preset B only at item 9.
        vP1A(9) = False  '작업 표시줄 축소판 그림 미리 보기 저장
        rdoP1A.Checked = True
        If vVSet <> "" Then
            ' Drops everything up to the first Chr(17), which is the header. If there is no
            ' Chr(17), InStr gives 0 and the whole string is kept.
            vVSet = Mid$(vVSet, InStr(vVSet, Chr(17)) + 1)
            vSet = Split(vVSet, Chr(17))
            If vSet.Length > 1 Then
                '시각효과적용
                vSet2 = Split(vSet(0), "|")
                ' More than one "|" field means a custom per-item list. For example, "1|0|1"
                ' checks items 0 and 2 and unchecks item 1 and every item beyond the data. A
                ' single field is a preset number: 0 selects A, 1 selects B, and anything else
                ' selects C.
                If vSet2.Length > 1 Then
                    vULen = chkListP1.Items.Count
                    For v = 0 To vULen - 1
                        If v < vSet2.Length Then
                            If vSet2(v) = "1" Then
                                chkListP1.SetItemChecked(v, True)
                            Else
                                chkListP1.SetItemChecked(v, False)
                            End If
                        Else
                            chkListP1.SetItemChecked(v, False)
                        End If
                    Next v
                    ' rdoP1D's handler does nothing, so checking it keeps the item states just
                    ' set.
                    rdoP1D.Checked = True
                Else
                    If Val(vSet2(0)) = 0 Then
                        rdoP1A.Checked = True
                    ElseIf Val(vSet2(0)) = 1 Then
                        rdoP1B.Checked = True
                    Else
                        rdoP1C.Checked = True
                    End If
                End If
                '프로세서사용계획
                vSet2 = Split(vSet(1), "|")
                If Val(vSet2(0)) = 1 Then
                    rdoP2A1.Checked = True
                Else
                    rdoP2A2.Checked = True
                End If
                ' The second field of the processor section is the size text.
                lblP2Size.Text = vSet2(1)
                ' Only a section with three or more fields is kept whole in the button Tag, and OK
                ' then reuses its extra fields.
                If vSet2.Length > 2 Then
                    btnP2SizeChange.Tag = vSet(1)
                End If
                'DEP
                If Val(vSet(2)) = 1 Then
                    rdoP3A.Checked = True
                Else
                    rdoP3B.Checked = True
                End If
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vP1 As String
        Dim vP2 As String
        Dim vP3 As String
        Dim vT As String
        Dim vT2 As String
        Dim vSet() As String
        Dim vV As Integer
        Dim vV2 As Integer
        Dim vULen As Integer

        vT = ""
        vT2 = ""
        '시각효과
        If rdoP1A.Checked = True Then
            vP1 = "0"
        ElseIf rdoP1B.Checked = True Then
            vP1 = "1"
        ElseIf rdoP1C.Checked = True Then
            vP1 = "2"
        Else
            vULen = chkListP1.Items.Count
            For vV = 0 To vULen - 1
                If chkListP1.GetItemChecked(vV) = True Then
                    vT2 = vT2 & "1|"
                Else
                    vT2 = vT2 & "0|"
                End If
            Next vV
            ' Strips the trailing "|", so three items that are checked, unchecked and checked give
            ' "1|0|1".
            vT2 = Microsoft.VisualBasic.Left$(vT2, Len(vT2) - 1)
            vP1 = vT2
        End If
        '프로세서사용계획
        vT = btnP2SizeChange.Tag
        If rdoP2A1.Checked = True Then
            vT2 = "1"
        Else
            vT2 = "0"
        End If
        If vT <> "" Then
            vSet = Split(vT, "|")
            ' With a stored multi-field section, only the first field is replaced and lblP2Size is
            ' not used. For example, Tag "0|512|x" with rdoP2A1 checked gives "1|512|x".
            If vSet.Length > 1 Then
                vSet(0) = vT2
                vP2 = Join(vSet, "|")
            Else
                vP2 = vT2 & "|" & lblP2Size.Text
            End If
        Else
            vP2 = vT2 & "|" & lblP2Size.Text
        End If
        'DEP
        If rdoP3A.Checked = True Then
            vP3 = "1"
        Else
            vP3 = "0"
        End If
        ' Uses the same layout the Load handler parses: the header, then the three sections, each
        ' preceded by Chr(17).
        vT = "성능" & Chr(17) & vP1 & Chr(17) & vP2 & Chr(17) & vP3
        frmMain.btnP3SetPerForm.Tag = vT

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnP2SizeChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnP2SizeChange.Click
        Dim vRet As DialogResult

        ' Opens frmP3PerFormMem modally, owned by this form.
        vRet = frmP3PerFormMem.ShowDialog(Me)
    End Sub

    Private Sub rdoP1A_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoP1A.CheckedChanged
        Dim v As Integer
        Dim vULen As Integer

        ' CheckedChanged also fires when the radio becomes unchecked, so only the newly checked
        ' button copies its preset into the list.
        If rdoP1A.Checked = True Then
            vULen = vP1A.Length
            For v = 0 To vULen - 1
                chkListP1.SetItemChecked(v, vP1A(v))
            Next v
        End If
    End Sub

    Private Sub rdoP1B_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoP1B.CheckedChanged
        Dim v As Integer
        Dim vULen As Integer

        If rdoP1B.Checked = True Then
            vULen = vP1B.Length
            For v = 0 To vULen - 1
                chkListP1.SetItemChecked(v, vP1B(v))
            Next v
        End If
    End Sub

    Private Sub rdoP1C_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoP1C.CheckedChanged
        Dim v As Integer
        Dim vULen As Integer

        If rdoP1C.Checked = True Then
            vULen = vP1C.Length
            For v = 0 To vULen - 1
                chkListP1.SetItemChecked(v, vP1C(v))
            Next v
        End If
    End Sub

    Private Sub rdoP1D_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdoP1D.CheckedChanged

    End Sub

    Private Sub chkListP1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkListP1.SelectedIndexChanged
        Dim v As Integer

        ' Touching an item while a preset is active switches to custom mode and then flips that
        ' item's check state once. Once rdoP1D is checked, later selections skip this branch.
        If rdoP1D.Checked = False Then
            rdoP1D.Checked = True
            v = chkListP1.SelectedIndex
            If chkListP1.GetItemChecked(v) = True Then
                chkListP1.SetItemChecked(v, False)
            Else
                chkListP1.SetItemChecked(v, True)
            End If
        End If
    End Sub

End Class
