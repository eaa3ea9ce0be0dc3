' Edits the physical directory of a web site kept in the shared pipe-delimited pData string. On
' load, the fields come from pData when it holds at least one delimiter. Otherwise they come from
' the node selected in frmMain's tree, plus default values. OK writes only the directory back into
' pData.
Imports System
Imports System.Windows
Imports System.Windows.Forms

Public Class frmwebSite

    Private Sub frmwebSite_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmwebSite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim liData = Split(pData, "|")
        ' Two or more fields count as an existing record: field 9 fills the site box, field 8 the
        ' app label and field 5 the directory.
        If liData.Length > 1 Then
            Me.txtSite.Text = liData(9)
            Me.lblApp.Text = liData(8)
            Me.txtSiteDir.Text = liData(5)
        Else
            Me.txtSite.Text = frmMain.tvLeft.SelectedNode.Text
            Me.lblApp.Text = "DefaultAppPool"
            Me.txtSiteDir.Text = "%SystemDrive%\inetpub\wwwroot"
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Only field 5 changes; other fields of pData are kept, with blank fields added when too few.
        Dim liData As String() = Split(pData, "|")
        ' For example, "a|b" pads to six slots and joins as "a|b||||dir".
        If liData.Length < 6 Then ReDim Preserve liData(5)
        ' A blank or whitespace-only path is refused, and the dialog stays open with no
        ' DialogResult set.
        If Trim(Me.txtSiteDir.Text) = "" Then
            MsgBox("이 사이트의 실제 경로를 지정해야 합니다.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "사이트 편집")
            Exit Sub
        Else
            liData(5) = Trim(Me.txtSiteDir.Text)
            ' pData is rewritten only here, so Cancel leaves it unchanged.
            pData = Join(liData, "|")
            Me.DialogResult = DialogResult.OK
        End If
    End Sub
End Class
