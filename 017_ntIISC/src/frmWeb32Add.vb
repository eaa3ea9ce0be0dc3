''' <summary>
''' Dialog that appends one allow or deny rule row to frmMain.lvWeb32.
''' </summary>
Public Class frmWeb32Add

    ''' <summary>
    ''' Holds the rule-kind caption from Load; btnOk_Click compares it with the allow caption to
    ''' choose the first column's text, so both strings must stay identical.
    ''' </summary>
    Private vEditMode As String
    ''' <summary>
    ''' Holds the add or edit caption; btnOk_Click appends a row only when this equals the add
    ''' caption, so in edit mode a click changes neither the list nor DialogResult.
    ''' </summary>
    Private vEditMode2 As String

    ''' <summary>
    ''' Disposes on every close, so an instance cannot be shown again.
    ''' </summary>
    Private Sub frmWeb32Add_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmWeb32Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "1" is allow add, "2" allow edit and "3" deny add; any other value falls through to deny
        ' edit.
        If pName = "1" Then
            vEditMode = "허용 제한 규칙"
            vEditMode2 = "추가"
        ElseIf pName = "2" Then
            vEditMode = "허용 제한 규칙"
            vEditMode2 = "편집"
        ElseIf pName = "3" Then
            vEditMode = "거부 제한 규칙"
            vEditMode2 = "추가"
        Else
            vEditMode = "거부 제한 규칙"
            vEditMode2 = "편집"
        End If

        ' The same caption pair is reused as the title of every message box in btnOk_Click.
        Me.Text = vEditMode & " " & vEditMode2
    End Sub

    ''' <summary>
    ''' Only rdoA is wired. The two buttons share a group, so checking rdoB unchecks rdoA, which
    ''' raises this event too.
    ''' </summary>
    Private Sub rdoA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoA.CheckedChanged
        subrdoCheck()
    End Sub

    ''' <summary>
    ''' Re-evaluates btnOk when the mode switches, since the text handlers run only when text
    ''' changes.
    ''' </summary>
    Private Sub subrdoCheck()
        ' In mode A a single address is enough to enable OK, while mode B needs both the address
        ' and the subnet to be non-blank.
        If rdoA.Checked Then
            txtIPA.Enabled = True
            panB.Enabled = False

            If Trim(txtIPA.Text) <> "" Then
                btnOk.Enabled = True
            Else
                btnOk.Enabled = False
            End If
        Else
            txtIPA.Enabled = False
            panB.Enabled = True
            If Trim(txtIPB.Text) <> "" And Trim(txtSubnetB.Text) <> "" Then
                btnOk.Enabled = True
            Else
                btnOk.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a form shown with ShowDialog, which then runs the
        ' FormClosing handler and disposes it.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim I As Integer
        Dim vCnt As Integer
        Dim vRule As String = ""
        Dim vRequest As String = ""
        Dim vIP As String = ""
        Dim vType As String = ""
        Dim vIp2 As String = ""

        vType = ""
        vIp2 = ""

        ' The row count is read once, before the duplicate scan walks the rows by index.
        vCnt = frmMain.lvWeb32.Items.Count

        If vEditMode = "허용 제한 규칙" Then vRule = "허용" Else vRule = "거부"

        If rdoA.Checked Then
            vType = Trim(txtIPA.Text)
            If vType = "" Then
                MsgBox("IP 주소 또는 입력란이 비었습니다.", vbCritical, vEditMode & " " & vEditMode2)
                Exit Sub
            End If
            vRequest = vType

        Else
            vType = Trim(txtIPB.Text)
            If vType = "" Then
                MsgBox("IP 주소 또는 입력란이 비었습니다.", vbCritical, vEditMode & " " & vEditMode2)
                Exit Sub
            End If
            vRequest = vType & "(" & Trim(txtSubnetB.Text) & ")"

        End If
        ' The third column is the same fixed text for every row this dialog adds.
        vIP = "로컬"

        If vEditMode2 = "추가" Then
            If vCnt > 0 Then
                For I = 0 To vCnt - 1
                    vIp2 = frmMain.lvWeb32.Items(I).SubItems(1).Text
                    If InStr(vIp2, "(") > 0 Then vIp2 = Microsoft.VisualBasic.Left(vIp2, InStr(vIp2, "(") - 1)
                    ' The comparison is an exact, case-sensitive string match on trimmed input.
                    If vIp2 = vType Then
                        MsgBox("이 요청자를 가진 제한 규칙이 이미 있습니다.", vbCritical, vEditMode & " " & vEditMode2)
                        Exit Sub
                    End If
                Next
            End If
            Dim vLt() As String
            ' Column order is rule, requester, then IP, so the requester lands in SubItems(1), the
            ' column the duplicate scan reads.
            vLt = New String() {vRule, vRequest, vIP}

            Dim vLst As New ListViewItem(vLt)
            frmMain.lvWeb32.Items.Add(vLst)
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub


    ''' <summary>
    ''' The mode is not checked here, because txtIPA is disabled whenever rdoB is selected.
    ''' </summary>
    Private Sub txtIPA_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIPA.TextChanged
        If Trim(txtIPA.Text) <> "" Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub txtIPB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIPB.TextChanged
        ' This handler and the subnet handler apply the same two-field rule as subrdoCheck's mode
        ' B branch.
        If Trim(txtIPB.Text) <> "" And Trim(txtSubnetB.Text) <> "" Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub txtSubnetB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubnetB.TextChanged
        If Trim(txtIPB.Text) <> "" And Trim(txtSubnetB.Text) <> "" Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub


End Class
