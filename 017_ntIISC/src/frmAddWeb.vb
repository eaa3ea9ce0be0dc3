''' <summary>
''' Collects a new web site and returns it in pName and pData once funSiteAddCheck passes. The
''' record starts with "|" and ends with fixed defaults after the site name. Cancel only sets
''' DialogResult.
''' </summary>
Public Class frmAddWeb

    Private Sub frmAddWeb_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmAddWeb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        comBind.SelectedIndex = 0
        comIP.SelectedIndex = 0
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    '확인: pName = 사이트 이름, pData = "|" + 종류|호스트|포트|IP|경로|사용자|로그온|풀|이름|True|http|120|대역폭|연결 수
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vSite As String = Trim(txtSite.Text)
        Dim vIP As String = comIP.Text

        If Not funSiteAddCheck(vSite, txtSiteDir.Text, "웹 사이트 추가") Then Exit Sub
        ' Only this exact text is turned into "*". Any other choice is stored as it is shown.
        If vIP = "지정하지 않은 모든 IP" Then vIP = "*"

        pName = vSite
        ' Val gives 0 for a blank or non-numeric port. The empty slot right after the path is the
        ' user field.
        pData = "|" & comBind.Text & "|" & Trim(txtHost.Text) & "|" & Val(txtPort.Text) & "|" & vIP & "|" & Trim(txtSiteDir.Text) & _
                "||ClearText|" & lblApp.Text & "|" & vSite & "|True|http|120|4294967295|4294967295"
        Me.DialogResult = DialogResult.OK
    End Sub
End Class
