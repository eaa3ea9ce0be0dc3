Public Class frmRecord
    Private Sub frmRecord_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmRecord_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' The load sets defaults: the first lvP2 item is checked, which needs lvP2 to hold at
        ' least one item, and every clstP3 item is checked.
        lvP2.Items(0).Checked = True

        For i = 0 To clstP3.Items.Count - 1
            clstP3.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub chkP11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP11.CheckedChanged
        If chkP11.Checked = True Then
            txtP12.Enabled = True
        Else
            txtP12.Enabled = False
        End If
    End Sub

    Private Sub chkP14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP14.CheckedChanged
        If chkP14.Checked = True Then
            ipP15.Enabled = True
            chkP16.Enabled = True
            ' ipP17 stays disabled here even when chkP16 is already checked; only chkP16's own
            ' handler enables it.
            ipP17.Enabled = False
        Else
            ipP15.Enabled = False
            chkP16.Enabled = False
            ipP17.Enabled = False
        End If
    End Sub

    Private Sub chkP16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkP16.CheckedChanged
        If chkP16.Checked = True Then
            ipP17.Enabled = True
        Else
            ipP17.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim buf As String

        ' The string is reset first, so filters from an earlier use of the dialog do not carry
        ' over.
        modName.pSeek = ""

        If chkP11.Checked = True Then
            buf = Trim(txtP12.Text)

            If buf <> "" Then
                ' The text is trimmed first, so " abc " in txtP12 gives name='abc'.
                modName.pSeek = "name='" & buf & "'"
            Else
                MsgBox("필터링할 이름 패턴을 입력하거나 이름 필터를 비활성화하십시오.", MsgBoxStyle.Exclamation, "WINS")
                Exit Sub
            End If
        End If

        If chkP14.Checked = True Then
            buf = Trim(ipP15.Text)

            ' Dots are removed before the emptiness test, so a box holding only separators such as
            ' "..." counts as empty.
            If Trim(Replace(buf, ".", "")) = "" Then
                MsgBox("필터링할 레코드의 IP 주소를 입력하거나 IP 주소 필터를 비활성화하십시오." & _
                       "", MsgBoxStyle.Exclamation, "WINS")
                Exit Sub
            Else
                ' The IP condition is joined with " and " only when a name condition is already
                ' present.
                If pSeek <> "" Then pSeek = pSeek & " and "
                pSeek = pSeek & "ip='" & buf & "'"
            End If

            If chkP16.Checked = True Then
                buf = Trim(ipP17.Text)

                ' The second address is only checked for content here; pSeek is not changed.
                If Trim(Replace(buf, ".", "")) = "" Then
                    MsgBox("필터링할 레코드의 IP 주소를 입력하거나 IP 주소 필터를 비활성화하십시오." & _
                           "", MsgBoxStyle.Exclamation, "WINS")
                    Exit Sub
                End If
            End If
        End If

        ' Each failed check above exits with a warning and leaves the dialog open.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
