''' <summary>
''' Edits six virtual-machine properties, which are kept as one "|"-joined string in the record
''' whose Part is 'Prop'. The list view lvLeft holds these as pairs of rows: a heading at each even
''' index and its value at the following odd index. Selecting a pair shows the matching panel out of
''' eight that all share one position. Every control's change handler writes its text straight into
''' the value row, and OK reads the six odd rows back, joins them and stores them in the existing
''' record or in a new one.
''' </summary>
Public Class frmProp

    ''' <summary>
    ''' All eight panels get this size and location, so they sit on top of each other and only
    ''' visibility decides which one is seen.
    ''' </summary>
    Private vSize As Point = New Point(503, 308)
    Private vLocation As Point = New Point(4, 73)
    ''' <summary>
    ''' Six values in list order, for value rows 1, 3, 5, 7, 9 and 11, taken from the stored string
    ''' or from the list itself.
    ''' </summary>
    Private vDefault() As String

    ''' <summary>
    ''' Disposing here releases the form once it has closed, whether it was closed by OK, Cancel or
    ''' the window frame.
    ''' </summary>
    Private Sub frmProp_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim vCnt As Integer
        Dim vPanArray() As Panel = {panP1, panP2, panP3, panP4, panP5, panP6, panP7, panP8}
        For vCnt = 0 To vPanArray.Length() - 1
            vPanArray(vCnt).Location = vLocation
            vPanArray(vCnt).Size = vSize
        Next

        ' Setting the index here already fires comP5_SelectedIndexChanged, which overwrites list
        ' row 9 before the stored values are applied.
        comP5.SelectedIndex = 0

        'DB 정보 가져오기
        vdgView.RowFilter = "Part='Prop'"
        ' The filter narrows the view to the property record, so row 0 is that record when Count
        ' is above zero.
        If vdgView.Count > 0 Then
            Dim vProp As String = vdgView.Item(0)("Prop").ToString
            If vProp <> "" Then
                vDefault = Split(vProp, "|")
            End If
        End If
        ' The filter is cleared so that other code sees every row again.
        vdgView.RowFilter = ""


        ' With no stored record or an empty Prop field, the value rows already in the list become
        ' the defaults.
        If vDefault Is Nothing Then
            ReDim vDefault(5)
            For vCnt = 0 To vDefault.Length - 1
                vDefault(vCnt) = lvLeft.Items(vCnt * 2 + 1).SubItems(0).Text
            Next
        End If

        '라벨 변환
        txtP1.Text = vDefault(0)
        txtP2.Text = vDefault(1)
        ' Each control is set by matching the exact stored text, and any text that doesn't match
        ' falls through to the last option.
        If vDefault(2) = "NUMA 스패닝 허용" Then
            chkP3.Checked = True
        Else
            chkP3.Checked = False
        End If
        If vDefault(3) = "물리적 컴퓨터에서 사용" Then
            rdoP4A.Checked = True
        ElseIf vDefault(3) = "가상 컴퓨터에서 사용" Then
            rdoP4B.Checked = True
        Else
            rdoP4C.Checked = True
        End If
        If vDefault(4) = "Ctrl+Alt+왼쪽 화살표" Then
            comP5.SelectedIndex = 0
        ElseIf vDefault(4) = "Ctrl+Alt+오른쪽 화살표" Then
            comP5.SelectedIndex = 1
        ElseIf vDefault(4) = "Ctrl+Alt+스페이스바" Then
            comP5.SelectedIndex = 2
        Else
            comP5.SelectedIndex = 3
        End If
        If vDefault(5) = "기본 자격 증명 허용" Then
            chkP6.Checked = True
        Else
            chkP6.Checked = False
        End If

        '목록에 반영
        For vCnt = 0 To vDefault.Length - 1
            lvLeft.Items(vCnt * 2 + 1).SubItems(0).Text = vDefault(vCnt)
        Next

        ' Selecting row 0 runs lvLeft_SelectedIndexChanged, which shows panP1 and its heading.
        lvLeft.Items(0).Selected = True

    End Sub

    ''' <summary>
    ''' Keeps each heading and its value selected together, so a click on either one highlights the
    ''' whole setting.
    ''' </summary>
    Private Sub lvLeft_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvLeft.MouseClick
        If lvLeft.Items.Count > 0 Then
            If lvLeft.SelectedItems.Count > 0 Then
                Dim vCnt As Integer
                Dim vInd As Integer = lvLeft.SelectedItems(0).Index
                For vCnt = 0 To lvLeft.Items.Count - 1
                    lvLeft.Items(vCnt).Selected = False
                Next
                ' For an even index the pair is the row and the one after it, and for an odd index
                ' it is the row and the one before it: a click on row 5 selects rows 4 and 5.
                If vInd = 0 Or vInd Mod 2 = 0 Then
                    lvLeft.Items(vInd).Selected = True
                    lvLeft.Items(vInd + 1).Selected = True
                Else
                    lvLeft.Items(vInd).Selected = True
                    lvLeft.Items(vInd - 1).Selected = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Panel and image number of the chosen setting, 0 to 7.
    ''' </summary>
    Private vStepN As Integer
    Private Sub lvLeft_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLeft.SelectedIndexChanged
        If lvLeft.SelectedItems.Count > 0 Then
            Dim vInd As Integer = lvLeft.SelectedItems(0).Index
            ' SelectedItems(0) is the lowest selected row, so the pair index is half of it,
            ' rounded down: row 7 or row 6 both give 3, which shows panP4 and image 3.
            If vInd = 0 Then
                vStepN = vInd
            ElseIf vInd Mod 2 = 0 Then
                vStepN = Math.Round(vInd / 2, 0)
            Else
                vStepN = Math.Round((vInd - 1) / 2, 0)
            End If
            picM.Image = imgList.Images(vStepN)
            lblM.Text = lvLeft.Items(vInd).Text
            Dim vCnt As Integer
            Dim vPanArray() As Panel = {panP1, panP2, panP3, panP4, panP5, panP6, panP7, panP8}
            For vCnt = 0 To vPanArray.Length() - 1
                vPanArray(vCnt).Visible = False
            Next
            ' Only the chosen panel stays visible, because all of them share one position.
            vPanArray(vStepN).Visible = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vCnt As Integer
        ' The list rows, not the controls, are read here, since every handler has already copied
        ' its control's text into its row.
        For vCnt = 0 To vDefault.Length - 1
            vDefault(vCnt) = lvLeft.Items(vCnt * 2 + 1).SubItems(0).Text
        Next

        'DB 정보 
        Dim vChk As Boolean = False
        vdgView.RowFilter = "Part='Prop'"
        If vdgView.Count > 0 Then
            ' Writing through the filtered view changes the existing property record in place.
            vdgView.Item(0)("Prop") = Join(vDefault, "|")
            vChk = True
        End If
        vdgView.RowFilter = ""

        '정보가 없으면 레코드 생성
        If vChk = False Then
            ' idx is one above the largest idx in use, so it stays unique after a delete.
            Dim vIdx As Integer = Val(vdgView.Table.Compute("Max(idx)", "").ToString) + 1
            ' Rows.Add() appends at the end, so the new record is the last row and is filled
            ' column by column.
            vdgView.Table.Rows.Add()
            Dim vCntRow As Integer = vdgView.Table.Rows.Count
            vdgView.Table.Rows(vCntRow - 1)("idx") = vIdx
            vdgView.Table.Rows(vCntRow - 1)("part") = "Prop"
            vdgView.Table.Rows(vCntRow - 1)("name") = ""
            vdgView.Table.Rows(vCntRow - 1)("Dir") = ""
            vdgView.Table.Rows(vCntRow - 1)("Memory") = ""
            vdgView.Table.Rows(vCntRow - 1)("File") = ""
            vdgView.Table.Rows(vCntRow - 1)("FileDir") = ""
            vdgView.Table.Rows(vCntRow - 1)("FileSize") = ""
            vdgView.Table.Rows(vCntRow - 1)("OSDir") = ""
            vdgView.Table.Rows(vCntRow - 1)("Prop") = Join(vDefault, "|")
            vdgView.Table.Rows(vCntRow - 1)("State") = ""
            vdgView.Table.Rows(vCntRow - 1)("value1") = ""
            vdgView.Table.Rows(vCntRow - 1)("value2") = ""
            vdgView.Table.Rows(vCntRow - 1)("value3") = ""
        End If

        Me.Close()
    End Sub

    Private Sub txtP1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP1.TextChanged
        Dim vTemp As String = Trim(txtP1.Text)
        ' Blank text is ignored, so row 1 keeps its last non-blank value.
        If vTemp <> "" Then
            lvLeft.Items(1).SubItems(0).Text = vTemp
        End If
    End Sub

    Private Sub txtP2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtP2.TextChanged
        Dim vTemp As String = Trim(txtP2.Text)
        If vTemp <> "" Then
            lvLeft.Items(3).SubItems(0).Text = vTemp
        End If
    End Sub

    Private Sub chkP3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP3.CheckedChanged
        Dim vTemp As String
        If chkP3.Checked = True Then
            vTemp = "NUMA 스패닝 허용"
        Else
            vTemp = "NUMA 스패닝 없음"
        End If
        lvLeft.Items(5).SubItems(0).Text = vTemp
    End Sub

    Private Sub rdoP4A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP4A.CheckedChanged
        ' Unchecking the old radio button also raises an event, so only the button that becomes
        ' checked writes row 7.
        If rdoP4A.Checked = True Then
            Dim vTemp As String = "물리적 컴퓨터에서 사용"
            lvLeft.Items(7).SubItems(0).Text = vTemp
        End If
    End Sub

    Private Sub rdoP4B_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP4B.CheckedChanged
        If rdoP4B.Checked = True Then
            Dim vTemp As String = "가상 컴퓨터에서 사용"
            lvLeft.Items(7).SubItems(0).Text = vTemp
        End If
    End Sub

    Private Sub rdoP4C_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoP4C.CheckedChanged
        If rdoP4C.Checked = True Then
            Dim vTemp As String = "전체 화면으로 실행할 때만 가상 컴퓨터에서 사용"
            lvLeft.Items(7).SubItems(0).Text = vTemp
        End If
    End Sub

    ''' <summary>
    ''' The combo's item text is stored as-is and is later matched in frmProp_Load against the same
    ''' strings.
    ''' </summary>
    Private Sub comP5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comP5.SelectedIndexChanged
        Dim vTemp As String = comP5.SelectedItem.ToString
        lvLeft.Items(9).SubItems(0).Text = vTemp
    End Sub

    ''' <summary>
    ''' Row 11 always gets one of two fixed strings, and frmProp_Load reads back only the "allow"
    ''' one as checked.
    ''' </summary>
    Private Sub chkP6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP6.CheckedChanged
        Dim vTemp As String
        If chkP6.Checked = True Then
            vTemp = "기본 자격 증명 허용"
        Else
            vTemp = "기본 자격 증명 없음"
        End If
        lvLeft.Items(11).SubItems(0).Text = vTemp
    End Sub

End Class
