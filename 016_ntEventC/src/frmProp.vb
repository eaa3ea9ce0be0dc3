''' <summary>
''' A dialog for viewing and editing the properties of the event log selected in frmMain's tree. On
''' load it finds the row in frmMain.lvLevel1 whose first column matches that log. It fills the
''' labels from that row and takes a default path from the row's position. It then overrides the
''' path, maximum size and option from the matching 'Prop' row in vdgView, whose value has the form
''' "path|size|option". OK validates the inputs and writes the same pipe-joined string back to that
''' row. Each lookup sets vdgView.RowFilter and clears it afterwards, so the view is left
''' unfiltered.
''' </summary>
Public Class frmProp

    Private Sub frmProp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Me.Dispose()

    End Sub

    Private Sub frmProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim iCount As Integer
        ' The path is picked by the matched row's index, so lvLevel1's row order must follow this
        ' array; only indices 0 to 4 exist.
        Dim nr() As String = {"%SystemRoot%\System32\Winevt\Logs\Application.evtx", _
        "%SystemRoot%\System32\Winevt\Logs\Security.evtx", _
        "%SystemRoot%\System32\Winevt\Logs\Setup.evtx", _
        "%SystemRoot%\System32\Winevt\Logs\System.evtx", _
        "%SystemRoot%\System32\Winevt\Logs\ForwardedEvents.evtx"}
        Dim itemKind As String
        Dim lvItem1 As ListViewItem

        Dim gotXXX As String
        Dim mArr() As String

        itemKind = frmMain.tvLeft.SelectedNode.Text

        iCount = frmMain.lvLevel1.Items.Count '갯수

        For i = 0 To iCount - 1
            lvItem1 = frmMain.lvLevel1.Items(i)

            If (lvItem1.SubItems.Item(0).Text = itemKind) Then

                Me.Text = "로그 속성 - " & itemKind & "(유형:" & lvItem1.SubItems.Item(1).Text & ")"
                lblKind.Text = itemKind
                txtDir.Text = nr(i)
                lblSize.Text = lvItem1.SubItems.Item(3).Text
                ' lblDate1 and lblDate3 show the current time plus 100 days and lblDate2 the
                ' current time, all in the full "F" date/time pattern.
                lblDate1.Text = DateAdd(DateInterval.Day, 100.0, Date.Now).ToString("F")
                lblDate2.Text = Date.Now.ToString("F")
                lblDate3.Text = DateAdd(DateInterval.Day, 100.0, Date.Now).ToString("F")
                nupdownMax.Value = 20480 '디폴트값을 일단 지정

                ' Single quotes are doubled so a name such as O'Log becomes the valid filter
                ' literal 'O''Log'.
                vdgView.RowFilter = "part='Prop' and kind='" & Replace(itemKind, "'", "''") & "'"
                If (vdgView.Count > 0) Then

                    gotXXX = vdgView.Item(0).Item("value").ToString

                    If (gotXXX <> "") Then
                        mArr = Split(gotXXX, "|")
                        ' For "C:\a.evtx|20480|1", the path is C:\a.evtx, the size is 20480 and
                        ' option 1 selects rdoOption2; 2 selects rdoOption3, and any other value
                        ' selects rdoOption1.
                        If (mArr.Length > 1) Then
                            txtDir.Text = mArr(0)
                            nupdownMax.Value = Val(mArr(1))
                            If (Val(mArr(2)) = 1) Then
                                rdoOption2.Checked = True
                            ElseIf (Val(mArr(2)) = 2) Then
                                rdoOption3.Checked = True
                            Else
                                rdoOption1.Checked = True
                            End If
                        End If
                    End If

                End If
                vdgView.RowFilter = ""

                Exit For

            End If
        Next
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        Me.Close()

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim tnItem As TreeNode
        Dim gotName As String
        Dim gotPath As String
        Dim gotSize As Integer
        Dim gotOption As Integer

        tnItem = frmMain.tvLeft.SelectedNode

        gotName = tnItem.Text 'tree
        gotPath = Trim(txtDir.Text) '경로
        gotSize = CInt(nupdownMax.Value)
        ' This is the reverse of the radio mapping used on load, so saved values round-trip.
        If (rdoOption2.Checked = True) Then
            gotOption = 1
        ElseIf (rdoOption3.Checked = True) Then
            gotOption = 2
        Else
            gotOption = 0
        End If

        If (gotPath = "") Then
            MsgBox("로그 파일 경로는 비워둘 수 없습니다.", MsgBoxStyle.Critical, "이벤트 뷰어")
            Exit Sub
        End If

        ' A size of 1028 or less is rejected and the dialog stays open; 1028 fails, 1029 passes.
        If (gotSize <= 1028) Then
            MsgBox("지정된 최대 로그 크기가 올바르지 않습니다. 값이 너무 크거나 너무 작습니다. 최대 로그 크기는 1028KB로 설정됩니다." & vbCrLf & vbCrLf & _
                   "현재 로그 크기가 지정된 최대값보다 큽니다. 로그를 지우면 새 설정이 적용 됩니다. 또는 최대 로그 크기로 다른 값을 지정할 수도 있습니다.", MsgBoxStyle.Exclamation, "이벤트 뷰어")
            Exit Sub
        End If

        vdgView.RowFilter = "part='Prop' and kind='" & Replace(gotName, "'", "''") & "'"
        ' If the log has no 'Prop' row, nothing is saved, but the dialog still closes.
        If (vdgView.Count > 0) Then
            vdgView.Item(0).Item("value") = gotPath & "|" & gotSize & "|" & gotOption '변경
        End If
        vdgView.RowFilter = ""

        Me.Close()

    End Sub
End Class
