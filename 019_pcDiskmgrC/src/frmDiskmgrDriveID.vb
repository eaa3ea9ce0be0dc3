''' <summary>
''' Dialog for changing a volume's drive letter. On load it lists the letters not found in
''' frmMain.dgVolum's colDriveID cells. The selection handler keeps OK disabled while the pick
''' equals pDrive. OK asks for Yes/No confirmation before it writes "(X:)" to pDrive and closes with
''' OK. Cancel closes the dialog without touching pDrive.
''' </summary>
Public Class frmDiskmgrDriveID

    Private Sub frmDiskmgrDriveID_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim k As Integer
        Dim s As String
        ' Same A to Z usage map as in frmDiskmgrDriveAdd, where the index is the character code
        ' minus 65.
        Dim drv(25) As Boolean

        lblDrive.Text = pDrive & "의 새 드라이브 문자 또는 경로를 입력하십시오."

        k = frmMain.dgVolum.Rows.Count
        For i = 0 To k - 1
            s = frmMain.dgVolum.Rows(i).Cells("colDriveID").Value
            If s <> "" Then
                s = Replace(s, "(", "").Replace(")", "")
                s = UCase(Strings.Left(s, 1))
                If Asc(s) >= 65 And Asc(s) <= 90 Then
                    drv(Asc(s) - 65) = True
                End If
            End If
        Next i

        comDrive.Items.Clear()
        For i = 0 To drv.Length - 1
            If drv(i) = False Then
                comDrive.Items.Add(Chr(65 + i))
            End If
        Next i


        ' Preselects the third free letter when more than two exist, otherwise the first; setting
        ' SelectedIndex here also runs comDrive_SelectedIndexChanged, which sets OK's initial
        ' state.
        If comDrive.Items.Count > 2 Then
            comDrive.SelectedIndex = 2
        Else
            comDrive.SelectedIndex = 0
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        DialogResult = Windows.Forms.DialogResult.Cancel

    End Sub

    Private Sub comDrive_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles comDrive.SelectedIndexChanged

        If comDrive.Items.Count < 1 Then Exit Sub
        If comDrive.SelectedIndex < 0 Then Exit Sub

        If comDrive.SelectedItem = pDrive Then
            btnOk.Enabled = False
        Else
            btnOk.Enabled = True
        End If

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim msg As String
        Dim bb As Integer

        If comDrive.Items.Count < 1 Then Exit Sub
        If comDrive.SelectedIndex < 0 Then Exit Sub
        ' The click handler repeats the selection handler's checks, so an empty list, no selection
        ' or an unchanged letter never reaches the prompt.
        If comDrive.SelectedItem = pDrive Then Exit Sub

        msg = "볼륨의 드라이브 문자를 변경하면 프로그램을 더 이상 실행 하지 못할 수도 있습니다. 이 드라이브 문자를 변경하기겠습니까?"

        ' MsgBox returns a MsgBoxResult. Only Yes commits the change; No leaves the dialog open
        ' with pDrive unchanged.
        bb = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "디스크 관리")

        If bb = MsgBoxResult.Yes Then
            ' The letter is stored in the "(X:)" form, which matches what the load step strips
            ' from the grid's cells.
            pDrive = "(" & comDrive.SelectedItem & ":)"
            DialogResult = Windows.Forms.DialogResult.OK
        End If

    End Sub

End Class
