''' <summary>
''' Creates or edits a reservation in the table behind vdgView: pEdit picks the mode and pidx picks
''' the row or range. In edit mode, load fills the boxes from the row whose idx is pidx. OK either
''' reuses that row or adds a new one with Kind "예약" and Part set to pidx. It then writes the name,
''' IP, MAC and description into the row.
''' </summary>
Public Class frmReserve

    Private Sub frmReserve_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    '--> pEdit = 0: pidx 범위에 새 예약, pEdit = 1: pidx 예약의 속성
    Private Sub frmReserve_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If pEdit = 1 Then
            vdgView.RowFilter = "idx=" & pidx
            If vdgView.Count > 0 Then
                ' Reads IP1 and Value1, the same columns that OK writes the IP and MAC into.
                txtName.Text = vdgView(0).Item("Name").ToString
                txtIP.Text = vdgView(0).Item("IP1").ToString
                txtMac.Text = vdgView(0).Item("Value1").ToString
                txtHelp.Text = vdgView(0).Item("Help").ToString
                Me.Text = txtName.Text & " 속성"
            End If
            vdgView.RowFilter = ""
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vRow As DataRow
        If pEdit = 1 Then
            vdgView.RowFilter = "idx=" & pidx
            ' Edit mode expects a row whose idx equals pidx. The DataRow is kept, so writing to it
            ' after the filter is cleared still updates that row.
            vRow = vdgView(0).Row
            vdgView.RowFilter = ""
        Else
            vRow = vdgView.Table.NewRow()
            ' Uses the same numbering as the filter form: idx is the row count before the add.
            vRow("idx") = vdgView.Table.Rows.Count
            vRow("Part") = CStr(pidx)
            vRow("Kind") = "예약"
            vdgView.Table.Rows.Add(vRow)
        End If
        ' The new row is already in the table, so these writes go straight into it.
        vRow("Name") = Trim(txtName.Text)
        vRow("IP1") = Trim(txtIP.Text)
        vRow("Value1") = Trim(txtMac.Text)
        vRow("Help") = Trim(txtHelp.Text)
        Me.Close()
    End Sub
End Class
