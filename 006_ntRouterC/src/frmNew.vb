''' <summary>
''' A four-step wizard dialog that shows one stacked panel at a time and tracks its position in
''' vStepN and vPrevStep. Back and Next move between the panels, and Next relabels itself "마침" on
''' the last step. Pressing Next on the last step fills vdgView's table with a fixed tree of Node
''' rows plus one NAT List row per lvStep3 entry, then returns OK. Cancel returns Cancel.
''' </summary>
Public Class frmNew
    ''' <summary>
    ''' Zero-based index into the four-panel array, so it runs from 0 to 3.
    ''' </summary>
    Dim vStepN As Integer '//단계 넘버
    Dim vSize As New Point(601, 320) '//단계 화면 크기(버튼 위)
    ''' <summary>
    ''' Holds the index shown before the latest click so that panel can be hidden after the switch.
    ''' </summary>
    Dim vPrevStep As Integer
    Private Sub frmNew_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing 'Form 닫기전 이벤트
        Me.Dispose()
    End Sub
    Private Sub frmNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Size = New Point(607, 389)
        vStepN = 0 '//단계 설정
        Dim panStep() As Panel = {panStep1, panStep2, panStep3, panStep4}
        Dim nullP As New Point(0, 0)
        ' Every panel gets the same size and origin and starts hidden, so showing exactly one at a
        ' time looks like a page change.
        For i As Integer = 0 To panStep.Count - 1 '//Panel 배열 for문
            panStep(i).Size = vSize
            panStep(i).Location = nullP
            panStep(i).Visible = False '//Panel 숨기기
        Next i
        panStep1.Visible = True '//첫번째 Panel 만 visible = true
        ' Step 0 has nothing before it.
        btnBack.Enabled = False 'Back버튼 비활성화
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' On a dialog shown with ShowDialog, setting DialogResult closes the form.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        vPrevStep = vStepN '//이전 Step 번호 설정
        ' Backing up only happens above 0. Going from 1 to 0 disables Back, while going from 2 to
        ' 1 leaves it on.
        If vStepN > 0 Then
            vStepN = vStepN - 1
            If vStepN < 1 Then
                btnBack.Enabled = False
            End If
        End If
        ' After a step back there is always a step ahead, so Next is re-enabled and its "마침" label
        ' is undone.
        btnNext.Enabled = True
        btnNext.Text = "다음(&N) >"
        Dim panStep() As Panel = {panStep1, panStep2, panStep3, panStep4}
        panStep(vStepN).Size = vSize
        panStep(vStepN).Location = New Point(0, 0)
        ' Hiding comes before showing, so if both indices are equal the panel stays visible.
        panStep(vPrevStep).Visible = False
        panStep(vStepN).Visible = True
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        vPrevStep = vStepN '//이전 Step 번호 설정
        Dim panStep() As Panel = {panStep1, panStep2, panStep3, panStep4}
        Dim cc As Integer = panStep.Count
        ' With cc = 4, moving from 2 to 3 sets the label to "마침". A click at 3 takes the Else
        ' branch, which adds the rows and sets OK without switching panels.
        If vStepN < cc - 1 Then
            vStepN = vStepN + 1
            If vStepN = cc - 1 Then
                btnNext.Text = "마침"
            End If
        Else
            subRouteAdd()
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Exit Sub
        End If
        btnBack.Enabled = True
        panStep(vStepN).Size = vSize
        panStep(vStepN).Location = New Point(0, 0)
        panStep(vPrevStep).Visible = False
        panStep(vStepN).Visible = True
    End Sub
    Private Sub subRouteAdd()
        ' Cate holds a backslash path such as "IPv4\NAT" that List rows share with their Node.
        ' Node rows use Level 2 for the top and 3 for a child, while List rows use 0.
        Dim netCnt As Integer = lvStep3.Items.Count
        Dim vNatSub As String = "1|1"
        Dim vNatMain As String = "0|0"
        Dim vTMP As String = ""
        subDataAdd("Node", "네트워크 인터페이스", "네트워크 인터페이스", 2, 0, "", "", "", "", "")
        subDataAdd("Node", "원격 액세스 로깅 및 정책", "원격 액세스 로깅 및 정책", 2, 4, "", "", "", "", "")

        subDataAdd("Node", "IPv4", "IPv4", 2, 0, "", "", "", "", "")
        subDataAdd("Node", "IPv4\일반", "일반", 3, 0, "", "", "", "", "")
        subDataAdd("Node", "IPv4\고정 경로", "고정 경로", 3, 0, "", "", "", "", "")
        subDataAdd("Node", "IPv4\IGMP", "IGMP", 3, 0, "", "", "", "", "")
        subDataAdd("Node", "IPv4\NAT", "NAT", 3, 0, "", "", "", "", "")
        For i As Integer = 0 To netCnt - 1
            ' Only the interface named exactly "로컬 영역 연결2" gets "1|1". Every other one gets "0|0".
            If lvStep3.Items(i).SubItems(0).Text = "로컬 영역 연결2" Then
                vTMP = vNatSub

            Else
                vTMP = vNatMain
            End If
            ' Value1 joins sub-items 1 and 2 with "|".
            subDataAdd("List", "IPv4\NAT", lvStep3.Items(i).SubItems(0).Text, 0, 5, "", lvStep3.Items(i).SubItems(1).Text & "|" & lvStep3.Items(i).SubItems(2).Text, vTMP, "", "")
        Next i
        ' This row reuses vTMP from the last loop pass, and it stays "" when lvStep3 is empty.
        subDataAdd("List", "IPv4\NAT", "내부", 0, 5, "", "", vTMP, "", "")
        subDataAdd("Node", "IPv6", "IPv6", 2, 0, "", "", "", "", "")
        subDataAdd("Node", "IPv6\일반", "일반", 3, 0, "", "", "", "", "")
        subDataAdd("Node", "IPv6\고정 경로", "고정 경로", 3, 0, "", "", "", "", "")
    End Sub
    Private Sub subDataAdd(ByVal part As String, ByVal cate As String, ByVal name As String, ByVal level As Integer, ByVal img As Integer, ByVal state As String, ByVal value1 As String, ByVal value2 As String, ByVal value3 As String, ByVal value4 As String)
        ' The new row's idx equals its position. For example, with three existing rows the new row
        ' gets idx 3. The table must already define every named column.
        vdgView.Table.Rows.Add()
        Dim iC As Integer = vdgView.Table.Rows.Count
        vdgView.Table.Rows(iC - 1)("idx") = iC - 1
        vdgView.Table.Rows(iC - 1)("Part") = part
        vdgView.Table.Rows(iC - 1)("Cate") = cate
        vdgView.Table.Rows(iC - 1)("Name") = name
        vdgView.Table.Rows(iC - 1)("Level") = level
        vdgView.Table.Rows(iC - 1)("img") = img
        vdgView.Table.Rows(iC - 1)("State") = state
        vdgView.Table.Rows(iC - 1)("Value1") = value1
        vdgView.Table.Rows(iC - 1)("Value2") = value2
        vdgView.Table.Rows(iC - 1)("Value3") = value3
        vdgView.Table.Rows(iC - 1)("Value4") = value4
    End Sub
End Class
