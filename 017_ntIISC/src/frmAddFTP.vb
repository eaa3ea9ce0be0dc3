''' <summary>
''' Collects a new FTP site and returns it through pName, pData and pData2. It closes with OK only
''' when funSiteAddCheck accepts the name and folder. pData is a record that starts with "|" and
''' ends with fixed advanced-setting defaults. pData2 holds the SSL policy, the two authentication
''' flags and an optional authorization rule. Cancel only sets DialogResult and leaves these values
''' untouched.
''' </summary>
Public Class frmAddFTP

    Private Sub frmAddFTP_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmAddFTP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        comIP.SelectedIndex = 0
        comAllow.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    '확인: pName = 사이트 이름, pData = "|" + ftp|호스트|포트|IP|경로|True|이름|고급 설정 기본값,
    'pData2 = SSL|익명|기본|모드|사용자|역할|사용 권한 (권한 부여 규칙이 없으면 SSL|익명|기본||)
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vSite As String = Trim(txtSite.Text)
        Dim vIP As String = comIP.Text
        Dim vUser As String = ""
        Dim vRole As String = ""
        Dim vPerm As String = ""

        ' If the check fails, the dialog stays open and DialogResult is left unset.
        If Not funSiteAddCheck(vSite, txtSiteDir.Text, "FTP 사이트 추가") Then Exit Sub
        If vIP = "지정하지 않은 모든 IP" Then vIP = "*"

        pName = vSite
        ' Val turns a blank or non-numeric port into 0. For example, port "21" with all IPs gives
        ' "|ftp|host|21|*|path|True|name|..." followed by the defaults.
        pData = "|ftp|" & Trim(txtHost.Text) & "|" & Val(txtPort.Text) & "|" & vIP & "|" & Trim(txtSiteDir.Text) & "|True|" & vSite & _
                "|True|30|60|False|30|4294967295|False|120|False|False|False"

        If rdoSSL1.Checked Then
            pData2 = "없음|"
        ElseIf rdoSSL2.Checked Then
            pData2 = "허용|"
        Else
            pData2 = "필요|"
        End If
        ' An unchecked box gives an empty slot. For example, SSL 허용 with anonymous only gives
        ' "허용|True||".
        pData2 &= IIf(chkAnon.Checked, "True", "") & "|" & IIf(chkBasic.Checked, "True", "") & "|"

        If comAllow.SelectedIndex < 1 Then
            ' With no rule, two empty slots close the record, as in "없음|True|True||".
            pData2 &= "|"
        Else
            ' Indexes 1 and 2 use the combo's own text as the user. Index 3 takes a role from
            ' txtAllow, and index 4 takes a user from it.
            Select Case comAllow.SelectedIndex
                Case 1, 2
                    vUser = comAllow.Text
                Case 3
                    vRole = Trim(txtAllow.Text)
                Case 4
                    vUser = Trim(txtAllow.Text)
            End Select
            If chkRead.Checked Then vPerm = "읽기"
            If chkWrite.Checked Then vPerm = IIf(vPerm = "", "쓰기", vPerm & ", 쓰기")
            ' For example, a role "Admins" with read only adds "허용||Admins|읽기". With both boxes
            ' checked, the permission slot becomes "읽기, 쓰기".
            pData2 &= "허용|" & vUser & "|" & vRole & "|" & vPerm
        End If
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
