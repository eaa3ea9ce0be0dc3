''' <summary>
''' Edits per-drive paging-file settings in a grid and carries them to and from the Tag string of
''' frmP3PerForm.btnP2SizeChange. The Tag is a "|"-separated string: a leading flag, the total-size
''' label text, an auto flag and then one part per grid row, each row's cells joined by Chr(18).
''' Load parses that string into the grid and the auto checkbox, or fills two default drives when no
''' rows are stored. RowEnter copies the selected row into the edit controls, and btnSet writes them
''' back to the row. Every grid change ends with subReCheck, which recomputes the total label. btnOk
''' rebuilds the Tag from the grid, the label and the checkbox.
''' </summary>
Public Class frmP3PerFormMem
    Dim vMSize As Integer

    Private Sub frmP3PerFormMem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vTag As String = frmP3PerForm.btnP2SizeChange.Tag
        Dim vArr() As String = Split(vTag, "|")
        Dim tI As Integer, tJ As Integer, tX As Integer, tY As Integer
        Dim vArr2() As String

        dgMem.Rows.Clear()
        If vTag <> "" Then
            '=================
            'auto size check
            '=================
            If Val(vArr(2)) = 1 Then
                chkA.Checked = True
            Else
                chkA.Checked = False
            End If

            '=================
            'data set
            '=================
            If vArr.Length > 3 Then
                tY = vArr.Length
                tX = dgMem.Columns.Count
                For tI = 3 To tY - 1
                    If vArr(tI) = "" Then Exit For
                    ' Each part is split on Chr(18) and read cell by cell up to the grid's column
                    ' count. This matches the order in which btnOk writes cells.
                    vArr2 = Split(vArr(tI), Chr(18))
                    dgMem.Rows.Add()
                    For tJ = 0 To tX - 1
                        dgMem.Rows.Item(tI - 3).Cells(tJ).Value = vArr2(tJ)
                    Next
                Next
                If dgMem.Rows.Count < 1 Then Call subDefaultSet()
            Else
                Call subDefaultSet()
            End If

        Else
            Call subDefaultSet()
        End If

        Call subReCheck()
    End Sub

    ''' <summary>
    ''' Row 0 gets colType 1, and row 1 gets colType 2. These are the same codes that btnSet stores
    ''' and dgMem_RowEnter reads back.
    ''' </summary>
    Private Sub subDefaultSet()
        dgMem.Rows.Add()
        dgMem.Rows.Item(0).Cells("colDrive").Value = "C:"
        dgMem.Rows.Item(0).Cells("colMem").Value = "시스템에서 관리"
        dgMem.Rows.Item(0).Cells("colSizeFree").Value = "75142 MB"
        dgMem.Rows.Item(0).Cells("colSizeMin").Value = "2048"
        dgMem.Rows.Item(0).Cells("colSizeMax").Value = "2048"
        dgMem.Rows.Item(0).Cells("colType").Value = "1"
        dgMem.Rows.Add()
        dgMem.Rows.Item(1).Cells("colDrive").Value = "D:"
        dgMem.Rows.Item(1).Cells("colmem").Value = "없음"
        dgMem.Rows.Item(1).Cells("colSizeFree").Value = "50353 MB"
        dgMem.Rows.Item(1).Cells("colSizeMin").Value = ""
        dgMem.Rows.Item(1).Cells("colSizeMax").Value = ""
        dgMem.Rows.Item(1).Cells("colType").Value = "2"
        dgMem.Rows(0).Selected = True
    End Sub

    ''' <summary>
    ''' Sums colSizeMin over all rows into vMSize. Val turns an empty cell into 0, so rows "2048"
    ''' and "" give a total of "2048 MB".
    ''' </summary>
    Private Sub subReCheck()
        Dim tI As Integer
        vMSize = 0

        '=================
        'data reCheck
        '=================
        For tI = 0 To dgMem.Rows.Count - 1
            vMSize += Val(dgMem.Item("colSizeMin", tI).Value)
        Next
        lblCSize3.Text = vMSize & " MB"
        dgMem.Rows(0).Selected = True
    End Sub

    Private Sub chkA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkA.CheckedChanged
        If chkA.Checked Then
            groupB.Enabled = False
        Else
            groupB.Enabled = True
        End If
    End Sub

    Private Sub rdoA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoA.CheckedChanged
        If rdoA.Checked Then
            panA.Enabled = True
        Else
            panA.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = (Windows.Forms.DialogResult.Cancel)
    End Sub

    ''' <summary>
    ''' The first Tag part is kept from the existing Tag when there is one. Otherwise it comes from
    ''' frmP3PerForm.rdoP2A1. The label text always becomes part 1.
    ''' </summary>
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vTag As String = frmP3PerForm.btnP2SizeChange.Tag
        Dim vTag2 As String, vArr() As String, vTmp As String = ""
        If vTag <> "" Then
            vArr = Split(vTag, "|")
            vTag2 = vArr(0) & "|" & lblCSize3.Text & "|"
        Else
            If frmP3PerForm.rdoP2A1.Checked Then
                vTag2 = "1|" & lblCSize3.Text & "|"
            Else
                vTag2 = "0|" & lblCSize3.Text & "|"
            End If
        End If

        ' Rows are written only when auto is off. With auto on, the Tag ends after the flag, and
        ' the next load falls back to the defaults.
        If chkA.Checked Then
            vTag2 = vTag2 & "1|"
        Else
            vTag2 = vTag2 & "0|"
            If dgMem.Rows.Count > 0 Then
                Dim tI As Integer, tJ As Integer, tX As Integer, tY As Integer
                tY = dgMem.Rows.Count
                tX = dgMem.Columns.Count
                For tI = 0 To tY - 1
                    vTmp = ""
                    For tJ = 0 To tX - 1
                        vTmp = vTmp & dgMem.Item(tJ, tI).Value & Chr(18)
                    Next
                    ' Each row drops its trailing Chr(18), and the whole string then drops its
                    ' last "|". This keeps the split part count equal to what Load expects.
                    vTmp = Microsoft.VisualBasic.Left(vTmp, Len(vTmp) - 1)
                    vTag2 = vTag2 & vTmp & "|"
                Next
                vTag2 = Microsoft.VisualBasic.Left(vTag2, Len(vTag2) - 1)
            Else
                vTag2 = vTag2 & ""
            End If
        End If
        frmP3PerForm.btnP2SizeChange.Tag = vTag2
        MsgBox("변경한 내용을 적용하려면 컴퓨터를 다시 시작해야 합니다.", 48 + 0, "시스템 속성")
        DialogResult = (Windows.Forms.DialogResult.OK)
    End Sub

    Private Sub dgMem_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgMem.RowEnter
        If dgMem.Rows.Count < 1 Then Exit Sub
        If dgMem.SelectedRows.Count < 1 Then Exit Sub

        txtBSize1.Text = "" : txtBSize2.Text = ""
        Dim vRow As DataGridViewRow = dgMem.Rows(e.RowIndex)
        ' Val accepts both the string codes set by subDefaultSet and the integers stored by
        ' btnSet. Code 0 fills the custom size boxes, 1 selects rdoB, and anything else selects
        ' rdoC.
        Select Case CInt(Val(vRow.Cells("colType").Value))
            Case 0 'custom
                rdoA.Checked = True
                txtBSize1.Text = vRow.Cells("colSizeMin").Value
                txtBSize2.Text = vRow.Cells("colSizeMax").Value
            Case 1 'system
                rdoB.Checked = True
            Case Else 'none
                rdoC.Checked = True
        End Select
        lblDrive.Text = vRow.Cells("colDrive").Value
        lblSizeFree.Text = vRow.Cells("colSizeFree").Value
    End Sub

    Private Sub btnSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet.Click
        Dim vMem As String, vValue As Integer
        Dim vRow As DataGridViewRow = dgMem.SelectedRows(0)

        If rdoA.Checked Then
            Dim tSize1 As Long = Val(txtBSize1.Text), tSize2 As Long = Val(txtBSize2.Text)
            ' The custom range is rejected if either size is zero or if the initial size exceeds
            ' the maximum. It is also rejected if the maximum is above 16 * 1024 * 1024 =
            ' 16777216. For example, 1024 and 4096 pass, while 4096 and 1024 fail. Non-numeric
            ' text becomes 0 through Val and is rejected too.
            If tSize1 > tSize2 Or tSize1 = 0 Or tSize2 = 0 Or tSize2 > (16 * 1024 * 1024) Then
                MsgBox("최대 페이지 파일 크기로 초기 페이지 파일 크기보다 크거나 같고, 16777216MB 보다 작은 값을 입력하십시오.", 48 + 0, "시스템 속성")
                Exit Sub
            Else
                vValue = 0
                vMem = tSize1 & " - " & tSize2

                vRow.Cells("colSizeMin").Value = tSize1
                vRow.Cells("colSizeMax").Value = tSize2

            End If
        ElseIf rdoB.Checked Then
            vValue = 1
            vMem = "시스템에서 관리"

            vRow.Cells("colSizeMin").Value = "2048"
            vRow.Cells("colSizeMax").Value = "2048"
        Else
            vValue = 2
            vMem = "없음"

            vRow.Cells("colSizeMin").Value = ""
            vRow.Cells("colSizeMax").Value = ""
        End If
        ' The colType written here (0 custom, 1 system, 2 none) decides which option
        ' dgMem_RowEnter selects the next time this row is entered.
        vRow.Cells("colMem").Value = vMem
        vRow.Cells("colType").Value = vValue

        Call subReCheck()
    End Sub

End Class
