''' <summary>
''' Lets the user edit one key sequence in the form "Ctrl+key", "Ctrl+Shift+key" or "왼쪽
''' Alt+Shift+key", or "(없음)" for none. On load it splits pKeySQ on "+" to preset the modifier and
''' key combo boxes. On OK it rebuilds the string in the same format and writes it into the colValue
''' cell of the selected row in frmTab3P1.dgP3.
''' </summary>
Public Class frmTab3P1P3

    Private Sub frmTab3P1P3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pKey() As String

        '키 시퀀스 사용유무
        If pKeySQ = "(없음)" Then
            groupSQ.Enabled = False
            chkUse.Checked = False
        Else
            groupSQ.Enabled = True
            chkUse.Checked = True

            '키 시퀀스 분리
            pKey = Split(pKeySQ, "+")

            ' "Ctrl+A" splits into two parts, so index 0 and key "A". "Ctrl+Shift+A" splits into
            ' three, so index 1 and the third part "A".
            If pKey(0) = "Ctrl" And pKey.Length = 2 Then
                comKey.SelectedIndex = 0
                comValue.SelectedItem = pKey(1)
            ElseIf pKey(0) = "Ctrl" And pKey.Length > 2 Then
                comKey.SelectedIndex = 1
                comValue.SelectedItem = pKey(2)
            ElseIf pKey(0) = "왼쪽 Alt" Then
                comKey.SelectedIndex = 2
                comValue.SelectedItem = pKey(2)
            End If
        End If

        '입력기 제목 로딩
        lblTitle.Text = frmTab3P1.dgP3.SelectedRows(0).Cells("colKey").Value
    End Sub

    '키 시퀀스 사용시
    Private Sub chkUse_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkUse.CheckedChanged
        If chkUse.Checked = True Then
            groupSQ.Enabled = True
        Else
            groupSQ.Enabled = False
        End If
    End Sub

    '취소
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    '확인
    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim pReturnStr As String
        pReturnStr = ""

        If chkUse.Checked = True Then
            ' Any index other than 0 or 1 gives the Alt+Shift prefix, including -1 when nothing is
            ' selected.
            If comKey.SelectedIndex = 0 Then
                pReturnStr = "Ctrl"
            ElseIf comKey.SelectedIndex = 1 Then
                pReturnStr = "Ctrl+Shift"
            Else
                pReturnStr = "왼쪽 Alt+Shift"
            End If

            '키 시퀀스 세팅 반환값
            pReturnStr = pReturnStr & "+" & comValue.SelectedItem
        Else
            '키 시퀀스 세팅 반환값
            pReturnStr = "(없음)"
        End If

        '테이블에 반영
        frmTab3P1.dgP3.SelectedRows(0).Cells("colValue").Value = pReturnStr

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
