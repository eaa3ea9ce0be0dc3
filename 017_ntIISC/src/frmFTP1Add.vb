''' <summary>
''' Adds one allow or deny row (모드, 요청자) to frmMain.lvFtp1; pName as in frmWeb32Add.
''' </summary>
Public Class frmFTP1Add

    ''' <summary>
    ''' Set to "허용" or "거부" from pName on load, and becomes the first column of the added row.
    ''' </summary>
    Private vEditMode As String

    Private Sub frmFTP1Add_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmFTP1Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "1" allow add, "2" allow edit, "3" deny add, other deny edit
        If pName = "1" Or pName = "2" Then vEditMode = "허용" Else vEditMode = "거부"
        ' "1" and "3" are the add modes; every other value gets the edit title.
        If pName = "1" Or pName = "3" Then
            Me.Text = vEditMode & " 제한 규칙 추가"
        Else
            Me.Text = vEditMode & " 제한 규칙 편집"
        End If
        Label1.Text = "다음 IP 주소에 대해 액세스 " & vEditMode & ":"
    End Sub

    Private Sub rdoA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoA.CheckedChanged
        ' Option A enables its own address box and disables panB; any other choice reverses this.
        txtIPA.Enabled = rdoA.Checked
        panB.Enabled = Not rdoA.Checked
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vRequest As String
        If rdoA.Checked Then
            vRequest = Trim(txtIPA.Text)
        Else
            vRequest = Trim(txtIPB.Text)
        End If
        ' Only the address must be non-empty; the subnet text is not checked.
        If vRequest = "" Then
            MsgBox("IP 주소 또는 입력란이 비었습니다.", vbCritical, Me.Text)
            Exit Sub
        End If
        If rdoB.Checked Then vRequest &= "(" & Trim(txtSubnetB.Text) & ")"

        ' Duplicates are judged on the requester text alone, across allow and deny rows alike.
        For Each vItem As ListViewItem In frmMain.lvFtp1.Items
            If vItem.SubItems(1).Text = vRequest Then
                MsgBox("이 요청자를 가진 제한 규칙이 이미 있습니다.", vbCritical, Me.Text)
                Exit Sub
            End If
        Next
        frmMain.lvFtp1.Items.Add(New ListViewItem(New String() {vEditMode, vRequest}))
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
