''' <summary>
''' Adds or edits one FTP authorization rule row (모드, 사용자, 역할, 사용 권한) of frmMain.lvFTP3.
''' pName "1" allow add, "2" allow edit, "3" deny add, other deny edit; pData2 holds the edited row.
''' </summary>
Public Class frmFTP3Add

    ''' <summary>
    ''' Set to "허용" or "거부" from pName, and becomes column 0 of the row.
    ''' </summary>
    Private vEditMode As String

    Private Sub frmFTP3Add_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmFTP3Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pName = "1" Or pName = "2" Then vEditMode = "허용" Else vEditMode = "거부"
        Label1.Text = "다음 사용자에게 액세스 " & vEditMode & ":"
        If pName = "1" Or pName = "3" Then
            Me.Text = vEditMode & " 권한 부여 규칙 추가"
        Else
            Me.Text = vEditMode & " 권한 부여 규칙 편집"
            ' Reads pData2 as 모드|사용자|역할|사용 권한, the same order that OK builds the row in. For
            ' example, "허용||Admins|읽기" selects the role option with Admins and checks read only.
            Dim vS() As String = Split(pData2, "|")
            ' The two fixed user names are checked before the role slot. A row with neither a
            ' known user name nor a role falls to the named-user option.
            If vS(1) = "모든 사용자" Then
                rdoA.Checked = True
            ElseIf vS(1) = "익명 사용자" Then
                rdoB.Checked = True
            ElseIf vS(2) <> "" Then
                rdoC.Checked = True
                txtC.Text = vS(2)
            Else
                rdoD.Checked = True
                txtD.Text = vS(1)
            End If
            ' Uses substring tests, so "읽기, 쓰기" checks both boxes.
            chkRead.Checked = (InStr(vS(3), "읽기") > 0)
            chkWrite.Checked = (InStr(vS(3), "쓰기") > 0)
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vUser As String = ""
        Dim vRole As String = ""
        Dim vPerm As String = ""

        If rdoA.Checked Then
            vUser = "모든 사용자"
        ElseIf rdoB.Checked Then
            vUser = "익명 사용자"
        ElseIf rdoC.Checked Then
            vRole = Trim(txtC.Text)
        Else
            vUser = Trim(txtD.Text)
        End If
        ' Options A and B always supply a user, so only option C or D with a blank box is refused.
        If vUser = "" And vRole = "" Then
            MsgBox("사용자 또는 역할 입력란이 비었습니다.", vbCritical, Me.Text)
            Exit Sub
        End If
        If chkRead.Checked Then vPerm = "읽기"
        If chkWrite.Checked Then vPerm = IIf(vPerm = "", "쓰기", vPerm & ", 쓰기")

        Dim vRow() As String = {vEditMode, vUser, vRole, vPerm}
        If pName = "1" Or pName = "3" Then
            frmMain.lvFTP3.Items.Add(New ListViewItem(vRow))
        Else
            For i As Integer = 0 To 3
                ' Edit mode overwrites the four columns of the first selected row in place, so a
                ' row must be selected when the form opens.
                frmMain.lvFTP3.SelectedItems(0).SubItems(i).Text = vRow(i)
            Next
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
