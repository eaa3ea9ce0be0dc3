' Runs a 20-page install wizard as an MDI child of mdiMain. Load fills the step list and page
' controls through funOpenExamInfo. btnNext and btnPrev swap the visible panStepN panel while
' vStepN tracks the current step. subButtonCheck must follow every change to vStepN to resync the
' buttons, the grid selection and the title. btnOk jumps straight to the result page, and closing
' the form re-enables mdiMain.Timer1, as a failed load does.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on any close, including the one btnCancel confirms.
        mdiMain.Timer1.Enabled = True
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vTmpPos As Point
        ' Centres the form in mdiMain: a 1000-wide parent and a 600-wide form give X = 200.
        vTmpPos.X = CInt((mdiMain.Width - Me.Width) / 2)
        vTmpPos.Y = CInt((mdiMain.Height - Me.Height) / 2)
        Me.MdiParent = mdiMain
        Me.Location = vTmpPos

        ' Stays False if loading fails below, marking the wizard as not ready.
        vLoadOk = False

        Dim fResult As Boolean = funOpenExamInfo()

        If Not fResult Then
            MsgBox("데이터 정보가 잘못되었습니다. 더이상 진행할 수 없습니다.", MsgBoxStyle.Critical, "오류")
            ' Re-enables mdiMain's timer as closing does, and leaves vLoadOk False.
            mdiMain.Timer1.Enabled = True
            Exit Sub
        End If

        vStepN = 0
        ' This is a zero-based dgLeft row index, one below the 20 rows, so Next stops before the
        ' result row.
        vLastStep = 18
        subButtonCheck()

        vLoadOk = True
    End Sub

    Private Function funOpenExamInfo() As Boolean
        Dim vCheck As Boolean = False
        Dim vi, vj As Integer
        Dim vStepName() As String = {"프로그램 선택", "소개", "참고 사항", "시스템 요구 사항", "설치 준비", "구성 요소", "기능", "서비스 소개", "서비스 참고 사항", "네트워크 연결", _
                                     "옵션 소개", "옵션", "역할 서비스", "관리 도구", "보안", "추가 항목 소개", "추가 기능", "추가 서비스", "대상 컴퓨터", "결과"}
        ' vTree and vNode pair by index: each tree gets its first string as the root and the rest
        ' as children, so tvStep7 shows 기능 with two children.
        Dim vTree() As TreeView = {tvStep7, tvStep13, tvStep14, tvStep15, tvStep18}
        Dim vNode()() As String = {New String() {"기능", "기본 기능", "원격 관리"}, New String() {"역할 서비스", "기본 서비스", "관리 서비스"}, _
                                   New String() {"관리 도구", "관리 콘솔", "명령줄 도구"}, New String() {"보안", "기본 인증", "Windows 인증"}, _
                                   New String() {"추가 서비스", "로그 서비스", "알림 서비스"}}

        Try
            ' The step list: one row per page, panStep1 to panStep20, shown in dgLeft through vdgView.
            vdgView = New DataView
            Dim dt As New DataTable("Step")
            dt.Columns.Add("Name")
            dt.Columns.Add("Set")
            For vi = 0 To vStepName.Length - 1
                dt.Rows.Add(vStepName(vi), "")
            Next
            vdgView.Table = dt
            dgLeft.AutoGenerateColumns = False
            dgLeft.DataSource = vdgView

            dgStep1.Rows.Add(False, "파일 서비스")
            dgStep1.Rows.Add(False, "웹 서비스")
            dgStep1.Rows.Add(False, "인쇄 서비스")
            clstStep6.Items.AddRange(New String() {"기본 구성 요소", "도움말 파일"})
            lvStep10.Items.Add(New ListViewItem(New String() {"로컬 영역 연결", "192.168.0.10"}))
            clstStep12.Items.AddRange(New String() {"자동 업데이트 사용", "오류 보고 사용"})
            clstStep17.Items.AddRange(New String() {"백업 도구", "원격 지원"})
            For vi = 0 To vTree.Length - 1
                Dim vRoot As TreeNode = vTree(vi).Nodes.Add(vNode(vi)(0))
                For vj = 1 To vNode(vi).Length - 1
                    vRoot.Nodes.Add(vNode(vi)(vj))
                Next
                vTree(vi).ExpandAll()
            Next
            vCheck = True
        Catch ex As Exception
            vCheck = False
        End Try

        Return vCheck
    End Function

    Private Sub subButtonCheck()
        If vStepN <= 0 Then
            btnPrev.Enabled = False
        Else
            btnPrev.Enabled = True
        End If

        ' vLastStep is the last page 다음 reaches (panStep19); the result page comes from 마침.
        If vStepN >= vLastStep Then
            btnNext.Enabled = False
        Else
            btnNext.Enabled = True
        End If
        ' Mono keeps the rows selected before, though MultiSelect is off: only the current step stays marked.
        dgLeft.ClearSelection()
        ' vStepN doubles as the dgLeft row index, so it must stay within 0 to 19 or Rows throws.
        dgLeft.Rows(vStepN).Selected = True
        lblTitle.Text = dgLeft.Rows(vStepN).Cells(0).Value
    End Sub

    ''' <summary>
    ''' Checks the page being left (vStepN before the move); False keeps the wizard on it.
    ''' </summary>
    Private Function funDataCheck() As Boolean
        Dim vRow As DataGridViewRow

        If vStepN = 0 Then
            For Each vRow In dgStep1.Rows
                ' One checked program is enough; the message shows only when no row is checked.
                If vRow.Cells(0).Value = True Then Return True
            Next
            MsgBox("설치할 프로그램을 하나 이상 선택하십시오.", MsgBoxStyle.Exclamation, Me.Text)
            Return False
        End If
        ' Every other page passes without a check.
        Return True
    End Function

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        If funDataCheck() = False Then Exit Sub
        ' Panels are found by name, one above the zero-based step: from vStepN 0 this hides
        ' panStep1 and shows panStep2.
        panCenter.Controls("panStep" & (vStepN + 1)).Visible = False
        vStepN += 1
        panCenter.Controls("panStep" & (vStepN + 1)).Visible = True
        subButtonCheck()
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' btnPrev is disabled at step 0, so vStepN never drops below zero here.
        panCenter.Controls("panStep" & (vStepN + 1)).Visible = False
        vStepN -= 1
        panCenter.Controls("panStep" & (vStepN + 1)).Visible = True
        subButtonCheck()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vRow As DataGridViewRow

        ' Only step 0 is validated, so finishing from the first page still needs a checked
        ' program.
        If funDataCheck() = False Then Exit Sub
        ' The result lists the programs checked on step 1.
        tvStep20.Nodes.Clear()
        For Each vRow In dgStep1.Rows
            If vRow.Cells(0).Value = True Then tvStep20.Nodes.Add(vRow.Cells(1).Value)
        Next
        lblStep20Msg.Text = "설치를 완료했습니다."
        panCenter.Controls("panStep" & (vStepN + 1)).Visible = False
        ' Row 19 is the result step; subButtonCheck disables Next because 19 exceeds vLastStep but
        ' enables Prev, so the two lines after it must come after it.
        vStepN = 19
        panStep20.Visible = True
        subButtonCheck()
        btnPrev.Enabled = False
        ' With Prev and OK off, only cancelling or closing the form leaves the result page.
        btnOk.Enabled = False
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closing raises FormClosing, which re-enables mdiMain's timer.
        If MsgBox("마법사를 종료하시겠습니까?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, Me.Text) = MsgBoxResult.Yes Then Me.Close()
    End Sub

    Private Sub dgStep1_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgStep1.CellContentClick
        ' A check click leaves the cell's new value pending: commit it so 다음 reads it.
        dgStep1.CommitEdit(DataGridViewDataErrorContexts.Commit)
    End Sub

    Private Sub btnStep19Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep19Add.Click
        ' InputBox returns an empty string when cancelled, which the check below ignores;
        ' duplicate names are still added.
        vgetValue = InputBox("추가할 컴퓨터 이름을 입력하십시오.", Me.Text)
        If vgetValue <> "" Then lvStep19.Items.Add(vgetValue)
    End Sub

    Private Sub btnStep19Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStep19Del.Click
        ' Removes only the first selected item.
        If lvStep19.SelectedItems.Count > 0 Then lvStep19.SelectedItems(0).Remove()
    End Sub

End Class
