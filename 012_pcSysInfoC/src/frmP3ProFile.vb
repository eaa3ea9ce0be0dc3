''' <summary>
''' Edits a profile list that is stored as one packed string in frmMain.btnP3SetProfile.Tag. On
''' load, the Tag is split on Chr(17) into records and each record is split on "|" into list view
''' columns. Selecting a row sets which buttons are enabled, and Delete removes the selected row
''' after the user confirms. OK rebuilds the packed string and writes it back to the Tag.
''' frmP3ProFileChange reads the current selection from this form's default instance, so a row must
''' be selected before it opens.
''' </summary>
Public Class frmP3ProFile
    Private Sub frmP3ProFile_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim cTemp As String = ""
        Dim aLists() As String
        Dim xLists As Integer
        Dim P3ProFiles As String()

        cTemp = frmMain.btnP3SetProfile.Tag
        If cTemp <> "" Then
            P3ProFiles = Split(cTemp, Chr(17))

            xLists = P3ProFiles.Length
            If xLists > 1 Then
                ' 합성값을 하나씩 분리해서 다시 작성
                lvProFile.Items.Clear()

                ' Segment 0 is the header that OK writes as "사용자 프로필", so parsing starts at 1.
                For i As Integer = 1 To xLists - 1
                    If P3ProFiles(i) <> "" Then
                        aLists = Split(P3ProFiles(i), "|")

                        ' A record with only one field is dropped, so "Admin|x" gives a two-column
                        ' row but "Admin" gives none.
                        If aLists.Length > 1 Then
                            Dim aItem As New ListViewItem(aLists)
                            lvProFile.Items.Add(aItem)
                        End If
                    End If
                Next
            End If
        End If

        ' 구한 값을 화면에 전달함
        If lvProFile.Items.Count > 0 Then
            ' Selecting the first row raises SelectedIndexChanged, which sets Change and Delete
            ' for that row.
            lvProFile.Items(0).Selected = True
        Else
            btnChange.Enabled = False
            btnDel.Enabled = False
            btnCopy.Enabled = False
        End If

    End Sub

    Private Sub lvProFile_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvProFile.SelectedIndexChanged
        '기본 프로필: 상태 버튼 비활성(설정 때문에)
        If lvProFile.Items.Count < 1 Then Exit Sub
        If lvProFile.SelectedItems.Count < 1 Then Exit Sub

        Dim cP3 As String = lvProFile.SelectedItems(0).SubItems(0).Text

        ' The default profile row can't be changed or deleted.
        If cP3 = "기본 프로필" Then
            btnChange.Enabled = False
            btnDel.Enabled = False
        Else
            btnChange.Enabled = True
            btnDel.Enabled = True
        End If

    End Sub

    Private Sub btnChange_Click(sender As System.Object, e As System.EventArgs) Handles btnChange.Click
        If lvProFile.Items.Count < 1 Then Exit Sub
        If lvProFile.SelectedItems.Count < 1 Then Exit Sub

        Dim result As DialogResult = frmP3ProFileChange.ShowDialog(Me)
    End Sub

    Private Sub btnDel_Click(sender As System.Object, e As System.EventArgs) Handles btnDel.Click
        If lvProFile.Items.Count < 1 Then Exit Sub
        If lvProFile.SelectedItems.Count < 1 Then Exit Sub

        Dim cP3 As String = lvProFile.SelectedItems(0).SubItems(0).Text

        If InStr(cP3, "\") > 0 Then
            ' Only the text after the first backslash is shown, so "PC\kim" is confirmed as "kim".
            cP3 = Mid(cP3, InStr(cP3, "\") + 1)
        End If

        Dim iReturn As Integer = MsgBox("다음 사용자에 대한 프로필을 삭제하시겠습니까? 사용자:" & Chr(13) & Chr(10) & cP3, MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "삭제 확인")

        If iReturn = vbYes Then
            lvProFile.SelectedItems(0).Remove()
        End If
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        ' With an empty list, no result is set and the dialog stays open.
        If lvProFile.Items.Count < 1 Then Exit Sub

        Dim iCnt1 As Integer
        Dim iCnt2 As Integer
        Dim cResult As String = ""
        Dim cTemp As String = ""

        Dim iCntA As Integer
        Dim iCntB As Integer

        iCntA = lvProFile.Items.Count
        ' The column count comes from the first row and is used for every row.
        iCntB = lvProFile.Items(0).SubItems.Count

        For iCnt1 = 0 To iCntA - 1
            cTemp = ""
            For iCnt2 = 0 To iCntB - 1
                cTemp = cTemp & lvProFile.Items(iCnt1).SubItems(iCnt2).Text & "|"
            Next
            cTemp = Strings.Left(cTemp, Len(cTemp) - 1)
            cResult = cResult & cTemp & Chr(17)
        Next

        cResult = Strings.Left(cResult, Len(cResult) - 1)
        ' For rows A,B and C,D the Tag becomes "사용자 프로필" + Chr(17) + "A|B" + Chr(17) + "C|D", the
        ' form that Load parses.
        cResult = "사용자 프로필" & Chr(17) & cResult

        frmMain.btnP3SetProfile.Tag = cResult

        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
