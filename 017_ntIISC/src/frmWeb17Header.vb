''' <summary>
''' Edits a seven-field, pipe-separated settings record held in pData through checkboxes, radio
''' buttons and panels on the form. Load splits pData and pushes each field into its control, and
''' the CheckedChanged handlers keep panB, panB2 and panB3 enabled only while chkB, rdoB2 or rdoB3
''' is checked. btnOk writes the fields back into pData in the same order and closes with OK.
''' btnCancel closes without touching pData.
''' </summary>
Public Class frmWeb17Header

    Private Sub frmWeb17Header_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

    End Sub

    Private Sub frmWeb17Header_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These defaults stay in place when pData is empty or has too few fields.
        comB2.SelectedIndex = 3
        panB.Enabled = False
        panB2.Enabled = False
        panB3.Enabled = False

        Dim strWebData As String = pData

        If strWebData <> "" Then
            'A | B | C |1|2|3
            Dim strSplit() As String = Split(strWebData, "|")
            Dim icntData As Integer = strSplit.Length
            ' A record written by btnOk ends with "|", so Split yields eight elements with an
            ' empty last one; anything under seven elements is ignored.
            If icntData > 6 Then
                If strSplit(0) = "1" Then
                    chkA.Checked = True
                Else
                    chkA.Checked = False
                End If

                If strSplit(1) = "1" Then
                    chkB.Checked = True
                    panB.Enabled = True
                Else
                    chkB.Checked = False
                    panB.Enabled = False
                End If

                ' Any value other than "0" or "1", including an empty one, selects rdoB3.
                If strSplit(2) = "0" Then
                    '즉시 만료
                    rdoB1.Checked = True
                ElseIf strSplit(2) = "1" Then
                    '다음 이후
                    rdoB2.Checked = True
                    panB2.Enabled = True
                Else
                    '만료 날짜
                    rdoB3.Checked = True
                    panB3.Enabled = True
                End If
                txtB2.Text = strSplit(3)
                ' Val turns non-numeric text into 0, but a number outside the combo's item range
                ' makes SelectedIndex throw.
                comB2.SelectedIndex = Val(strSplit(4))

                ' An unparsable date falls back to the current time rather than failing the load.
                If IsDate(strSplit(5)) Then
                    dateB3.Value = CDate(strSplit(5))
                Else
                    dateB3.Value = DateTime.Now
                End If
                dubB3.Text = strSplit(6)
            End If
        End If

    End Sub

    Private Sub chkB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkB.CheckedChanged
        If chkB.Checked Then
            panB.Enabled = True
        Else
            panB.Enabled = False
        End If
    End Sub

    Private Sub rdoB2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoB2.CheckedChanged
        If rdoB2.Checked Then
            panB2.Enabled = True
        Else
            panB2.Enabled = False
        End If
    End Sub

    Private Sub rdoB3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoB3.CheckedChanged
        If rdoB3.Checked Then
            panB3.Enabled = True
        Else
            panB3.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim strWebData As String = ""
        'A | B | C |1|2|3
        '일반적인 HTTP 응답 헤더 설정
        '0	1	2	3	4	5       6       7
        'A 'HTTP 연결 유지
        'B 웹 콘텐츠 만료
        '즉시 만료(0)  다음 이후(1)  만료 날짜(2)
        '		파라메터 : <EntityHeaderData (3)>|<EntityHeaderTimeInfo (4)>|<EntityHeaderDate (5) 날짜 값>|<EntityHeaderTime (6) 시간 값>
        '초		분			시간		일	

        If chkA.Checked Then
            strWebData = "1|"
        Else
            strWebData = "0|"
        End If

        If chkB.Checked Then
            strWebData = strWebData & "1|"
        Else
            strWebData = strWebData & "0|"
        End If

        If rdoB1.Checked Then
            strWebData = strWebData & "0|"
        ElseIf rdoB2.Checked Then
            strWebData = strWebData & "1|"
        Else
            strWebData = strWebData & "2|"
        End If

        strWebData = strWebData & Trim(txtB2.Text) & "|"
        strWebData = strWebData & comB2.SelectedIndex & "|"
        ' The date is written in the current culture's default format, which Load reads back with
        ' IsDate and CDate.
        strWebData = strWebData & dateB3.Value & "|"
        strWebData = strWebData & Trim(dubB3.Text) & "|"
        ' pData changes only on this path, so Cancel keeps the previous record.
        pData = strWebData

        Me.DialogResult = DialogResult.OK
    End Sub

End Class
