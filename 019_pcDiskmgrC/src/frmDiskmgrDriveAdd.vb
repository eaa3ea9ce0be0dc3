''' <summary>
''' Dialog that offers the drive letters not yet in use and returns the chosen one through pDrive.
''' On load it reads the colDriveID cells of frmMain.dgVolum, marks each letter found there, and
''' fills comDrive with the rest. It then sets the radio buttons and label according to whether
''' pDrive is empty. OK writes the pick back as "(X:)" and closes with OK.
''' </summary>
Public Class frmDiskmgrDriveAdd

    Private Sub frmDiskmgrDriveAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim i As Integer
        Dim k As Integer
        Dim s As String
        ' One flag per letter A to Z, at indices 0 to 25; True means some volume row already uses
        ' that letter.
        Dim drv(25) As Boolean

        ' 할당된 드라이브목록
        k = frmMain.dgVolum.Rows.Count
        For i = 0 To k - 1
            s = frmMain.dgVolum.Rows(i).Cells("colDriveID").Value
            If s <> "" Then
                ' Parentheses are removed so that a value like "(C:)" starts with its letter, and
                ' UCase folds lowercase letters to uppercase.
                s = Replace(s, "(", "").Replace(")", "")
                s = UCase(Strings.Left(s, 1))
                ' 문자가 대문자 A~Z
                If Asc(s) >= 65 And Asc(s) <= 90 Then
                    ' Only codes 65 to 90 (A to Z) pass, which keeps the index within 0 to 25; for
                    ' example "(D:)" becomes "D", code 68, index 3.
                    drv(Asc(s) - 65) = True
                End If
            End If
        Next i

        ' 사용할 수 있는 드라이브번호 목록
        comDrive.Items.Clear()
        For i = 0 To drv.Length - 1
            If drv(i) = False Then
                comDrive.Items.Add(Chr(65 + i))
            End If
        Next i

        ' With more than two free letters the third one is preselected, for example C when A, B
        ' and C are all free; otherwise the first is preselected.
        If comDrive.Items.Count > 2 Then
            comDrive.SelectedIndex = 2
        Else
            comDrive.SelectedIndex = 0
        End If

        ' 드라이브 문자나 경로가 없으면
        If pDrive = "" Then
            lblDrive.Text = "새 드라이브 문자 또는 경로를 입력하십시오."
            rdoDriveA.Enabled = True
            rdoDriveB.Enabled = False
            btnDir.Enabled = False
            comDrive.Enabled = True
            txtDrive.Enabled = False
            rdoDriveA.Checked = True
        Else
            lblDrive.Text = pDrive & "의 새 드라이브 문자 또는 경로를 입력하십시오."
            rdoDriveA.Enabled = False
            rdoDriveB.Enabled = True
            btnDir.Enabled = False
            comDrive.Enabled = False
            rdoDriveB.Checked = True
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        ' With no letter chosen, the click is ignored and the dialog stays open.
        If comDrive.SelectedIndex < 0 Then Exit Sub

        ' Example: "E" is stored as "(E:)", the same form that the load step strips from the grid
        ' cells.
        pDrive = "(" & comDrive.SelectedItem & ":)"
        DialogResult = Windows.Forms.DialogResult.OK

    End Sub

End Class
