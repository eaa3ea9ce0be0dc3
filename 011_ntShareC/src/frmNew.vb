''' <summary>
''' A five-panel wizard that collects a folder path, server, share name, description, offline
''' setting and security choice, then records the new share. All panels are stacked at the origin
''' and only the one indexed by vStepN is shown. Next validates the second and third panels and
''' derives the share name and network path. On reaching the fourth panel it fills the summary
''' through subFinal. Next on the last panel calls subRouteAdd, which appends a row to vdgView.Table
''' and a matching item to frmMain.lvlevel2, then returns OK.
''' </summary>
Public Class frmNew

    Dim vStepN As Integer               '현재 값
    Dim vSize As New Point(599, 300)    '단계 화면 크기(버튼 위)
    Dim vPrevStep As Integer            '이전 값

    Private Sub frmNew_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The form is sized to hold one 599x300 panel plus the button row below it.
        Me.Size = New Point(605, 371)
        vStepN = 0

        Dim PN() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5}
        Dim vXY As New Point(0, 0)
        Dim intPN As Integer

        intPN = PN.Count()
        ' Every panel gets the same size and origin so that switching steps only toggles Visible.
        For vC As Integer = 0 To intPN - 1
            PN(vC).Size = vSize
            PN(vC).Location = vXY
            PN(vC).Visible = False
        Next vC

        panStep1.Visible = True
        btnBack.Enabled = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        ' The old index is kept so its panel can be hidden after vStepN moves; at step 0 both are
        ' equal, and the same panel is hidden and then shown again.
        vPrevStep = vStepN
        If vStepN > 0 Then
            vStepN -= 1
            If vStepN < 1 Then
                btnBack.Enabled = False
            End If
        End If

        btnNext.Enabled = True
        btnNext.Text = "다음(&N) >"

        Dim PN() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5}

        PN(vStepN).Size = vSize
        PN(vStepN).Location = New Point(0, 0)
        PN(vPrevStep).Visible = False
        PN(vStepN).Visible = True

        ' With five panels this is index 3, so stepping back from the summary panel keeps the
        ' finish caption.
        If vStepN >= PN.Length - 2 Then
            btnNext.Text = "마침"
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click

        vPrevStep = vStepN

        Dim PN() As Panel = {panStep1, panStep2, panStep3, panStep4, panStep5}
        Dim intPN As Integer
        intPN = PN.Count

        ' With five panels, indexes 0 to 3 advance and index 4 commits; the finish caption already
        ' appears at index 3, so the user presses it twice.
        If vStepN < intPN - 1 Then
            Dim v1 As String = Trim(txtStep1Dir.Text)
            If vStepN = 1 Then                          'step2 인가

                If v1 = "" Then
                    MsgBox("폴더 경로 필드가 비어 있을 수 없습니다.", MsgBoxStyle.Critical, "공유 폴더 만들기 마법사")
                    Exit Sub
                ElseIf InStr(v1, "\") < 1 Then
                    MsgBox("폴더 경로 필드가 잘못 되었습니다.", MsgBoxStyle.Critical, "공유 폴더 만들기 마법사")
                    Exit Sub
                End If

                Dim intPos As Integer
                If InStr(v1, "\") > 0 Then
                    ' For "D:\Data\Docs" the last backslash is at 8, so Mid from 9 gives "Docs". A
                    ' trailing backslash yields an empty name, which the next step rejects.
                    intPos = InStrRev(v1, "\") + 1
                    v1 = Mid(v1, intPos)
                End If

                ' This runs on every Next from this step, so returning here overwrites any share
                ' name the user typed on the third panel.
                txtStep3Name.Text = v1
                txtStep3netDir.Text = "\\" + Trim(txtStep1Server.Text) + "\" + v1

                ' The offline setting defaults to "0|1|0" when the user has not chosen one yet.
                If CStr(btnStep3Value.Tag) = "" Then btnStep3Value.Tag = "0|1|0"

            ElseIf vStepN = 2 Then                      'step3 인가

                v1 = Trim(txtStep3Name.Text)
                If v1 = "" Then
                    MsgBox("공유 이름 필드가 비어 있을 수 없습니다.", MsgBoxStyle.Critical, "공유 폴더 만들기 마법사")
                    Exit Sub
                ElseIf InStr(v1, "$") > 0 Then
                    MsgBox("공유 이름 필드에는 기호를 사용할 수 없습니다.", MsgBoxStyle.Critical, "공유 폴더 만들기 마법사")
                    Exit Sub
                End If

                Dim i, vCount As Integer
                ' A share name may not equal the first-column text of any existing list item.
                vCount = frmMain.lvlevel2.Items.Count
                For i = 0 To vCount - 1
                    If v1 = frmMain.lvlevel2.Items(i).SubItems(0).Text Then
                        MsgBox(v1 & " 이름을 가진 공유가 이미 있습니다. 다른 이름을 선택하십시오.", MsgBoxStyle.Critical, "공유 폴더 만들기 마법사")
                        Exit Sub
                    End If
                Next i
            End If

            vStepN += 1
            ' subFinal runs on entering both index 3 and index 4, so the summary reflects the
            ' latest field values.
            If vStepN >= intPN - 2 Then
                btnNext.Text = "마침"
                subFinal()
            End If
        Else
            subRouteAdd()
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Exit Sub
        End If

        btnBack.Enabled = True
        PN(vStepN).Size = vSize
        PN(vStepN).Location = New Point(0, 0)
        PN(vPrevStep).Visible = False
        PN(vStepN).Visible = True

    End Sub

    Private Sub subFinal()
        Dim v1 As String
        Dim text1 As String = ""
        v1 = "\\" + Trim(txtStep1Server.Text)
        txtStep5Msg1.Text = "폴더 공유 마법사를 완료했습니다."
        text1 = v1 & "에 다음 공유 설정을 선택했습니다." & vbCrLf
        text1 += "폴더 경로:" & Trim(txtStep1Dir.Text) & vbCrLf
        text1 += "공유 이름:" & Trim(txtStep3Name.Text) & vbCrLf
        text1 += "공유 경로:" & Trim(txtStep3netDir.Text) & vbCrLf
        txtStep5Msg2.Text = text1
    End Sub

    Private Sub subRouteAdd()
        Dim vname As String = Trim(txtStep3Name.Text)   '공유 이름
        Dim vdir As String = Trim(txtStep1Dir.Text)     '폴더 경로
        Dim v3 As String = CStr(btnStep3Value.Tag)      '오프라인 설정
        Dim v4 As String = ""
        Dim v5 As String = Trim(txtStep3Help.Text)      '설명
        Dim v7 As String
        Dim vNo, vIdx As Integer

        ' If no radio button is checked, the first option's value is used. ChrW(18) separates the
        ' two entries.
        If rdoStep4A.Checked Then
            v7 = "Everyone|0,0,1|0,0,0"                  '보안
        ElseIf rdoStep4B.Checked Then
            v7 = "Everyone|0,0,1|0,0,0" & ChrW(18) & "Administrators|1,1,1|0,0,0"
        ElseIf rdoStep4C.Checked Then
            v7 = "Administrators|1,1,1|0,0,0"
        Else
            v7 = "Everyone|0,0,1|0,0,0"
        End If

        ' The new row's idx is one past the highest idx in use (a stopped share leaves a gap, so the
        ' row count may be an idx still in use), and the list item's Tag holds the same value so the
        ' two stay linked.
        vIdx = CInt(Val(vdgView.Table.Compute("Max(idx)", "").ToString)) + 1
        ' Rows.Add() appends an empty row, which is then filled through its index Count - 1.
        vdgView.Table.Rows.Add()
        vNo = vdgView.Table.Rows.Count
        vdgView.Table.Rows(vNo - 1)("idx") = vIdx
        vdgView.Table.Rows(vNo - 1)("part") = "공유"
        vdgView.Table.Rows(vNo - 1)("name") = vname
        vdgView.Table.Rows(vNo - 1)("img") = 2          '이미지
        vdgView.Table.Rows(vNo - 1)("dir") = vdir        '디렉토리
        vdgView.Table.Rows(vNo - 1)("kind") = "Windows"    '종류
        vdgView.Table.Rows(vNo - 1)("Cnn") = "0"        'cnn번호
        vdgView.Table.Rows(vNo - 1)("Help") = v5        'help
        vdgView.Table.Rows(vNo - 1)("value1") = v3       '오프라인 설정
        vdgView.Table.Rows(vNo - 1)("value2") = v7       '보안
        vdgView.Table.Rows(vNo - 1)("value3") = ""       'value3

        ' The list columns mirror the row's name, dir, kind, Cnn and Help, and image index 2
        ' matches img.
        Dim vt() As String = {vname, vdir, "Windows", "0", v5}
        Dim lvi As New ListViewItem(vt, 2)
        lvi.Tag = vIdx
        frmMain.lvlevel2.Items.Add(lvi)
    End Sub

    Private Sub btnStep3Value_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep3Value.Click
        Dim rc As DialogResult

        ' The current offline setting is handed to frmOffSet through the shared pData, and the
        ' result is read back from pData.
        pData = CStr(btnStep3Value.Tag)
        rc = frmOffSet.ShowDialog(Me)
        If rc = DialogResult.OK Or rc = DialogResult.Yes Then
            If pData = "" Then pData = "0|1|0"
            btnStep3Value.Tag = pData
            Dim s() As String
            ' The description depends on the third field: 0, 1 or any other value. pData needs at
            ' least three "|" fields here.
            s = Split(pData, "|")
            If Val(s(2)) = 0 Then
                txtStep3Value1.Text = "오프라인에서 사용 가능한 선택된 파일 및 프로그램"
            ElseIf Val(s(2)) = 1 Then
                txtStep3Value1.Text = "오프라인에서 사용 불가능한 파일 또는 프로그램"
            Else
                txtStep3Value1.Text = "자동으로 오프라인에서 사용 가능한 파일 및 프로그램"
            End If
        End If
    End Sub

End Class
