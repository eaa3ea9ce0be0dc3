''' <summary>
''' Adds one MAC filter row, of the kind named by pName and with Part "v4", to the table behind
''' vdgView, then closes. Cancel adds nothing.
''' </summary>
Public Class frmFilterMac

    Private Sub frmFilterMac_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    '--> pName: 허용 또는 거부
    Private Sub frmFilterMac_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "새 필터 - " & pName
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vRow As DataRow = vdgView.Table.NewRow()
        ' The new idx is the row count before the add. For example, a table of five rows gives idx
        ' 5.
        vRow("idx") = vdgView.Table.Rows.Count
        vRow("Part") = "v4"
        vRow("Kind") = pName
        vRow("Name") = Trim(txtMac.Text)
        vRow("Help") = Trim(txtHelp.Text)
        vdgView.Table.Rows.Add(vRow)
        Me.Close()
    End Sub
End Class
