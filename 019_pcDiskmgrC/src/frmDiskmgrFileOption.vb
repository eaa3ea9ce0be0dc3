Public Class frmDiskmgrFileOption

    ''' <summary>
    ''' Only a Yes answer clears the stored size, shows it in bytes and disables Delete, also when
    ''' this dialog is opened again.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim pMsg As String = "프로필에서 이 파이을 삭제하면 콘솔 파일에 사용자 지정한 모든 사항이 제거됩니다." & vbCrLf & vbCrLf & _
            "파일을 삭제하시겠습니까?"
        Dim pAns As Integer = MsgBox(pMsg, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo, "Microsoft management Console")
        If pAns = MsgBoxResult.Yes Then
            pConsoleMem = 0.0!
            lblKB.Text = CType(pConsoleMem, String) & "바이트"
            btnDel.Enabled = False
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

    Private Sub frmDiskmgrFileOption_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Zero fails this test, so after a delete the next opening shows bytes with Delete disabled;
        ' only positive values show KB.
        If pConsoleMem > 0 Then
            btnDel.Enabled = True
            lblKB.Text = CType(pConsoleMem, String) & "KB"
        Else
            btnDel.Enabled = False
            lblKB.Text = CType(pConsoleMem, String) & "바이트"
        End If


    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
