''' <summary>
''' Asks for confirmation before a format, titled with the drive text; only an Ok answer stores the
''' trimmed volume name and chosen FAT entry in pVolum and pFat and closes with OK, while Cancel
''' closes with Cancel.
''' </summary>
Public Class frmDiskmgrFormat
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub frmDiskmgrFormat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        comBlock.SelectedIndex = 0
        comFAT.SelectedIndex = 0
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        If comFAT.SelectedIndex < 0 Then Exit Sub
        Dim pTmp As String
        pTmp = pDrive
        ' For example, "(C:)" loses "(" to become "C:)", and the first two characters give "C:".
        If pTmp <> "" Then pTmp = Strings.Left(Replace(pTmp, "(", ""), 2)

        Dim Msg As String = "이 볼륨을 포맷하면 이 볼륨에 있는 데이터가 모두 지워지니다. 포맷 하기 전에 보관할 데이터를 백업하십시오. 계속 하시겠습니까?"
        Dim msgbox_style = MsgBoxStyle.OkCancel + MsgBoxStyle.Critical
        Dim ans = MsgBox(Msg, msgbox_style, "포맷 " & pTmp)
        ' Any other answer leaves DialogResult unset, so the dialog stays open.
        If ans = MsgBoxResult.Ok Then
            pVolum = Trim(txtVolume.Text)
            pFat = CType(comFAT.SelectedItem, String)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            Exit Sub
        End If
    End Sub
End Class
