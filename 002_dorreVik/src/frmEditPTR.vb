''' <summary>
''' Edits one PTR entry chosen in frmMain's lvlevel2 list. Load copies the selected row into the
''' text boxes and shows the IP of the vdgView row whose idx equals pidx. OK rebuilds the entry and
''' writes it back into that row's Chr(18)-separated host field, then closes. Both handlers filter
''' vdgView to that row and clear the filter afterwards.
''' </summary>
Public Class frmEditPTR

    Private Sub frmEditPTR_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmEditPTR_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim itm As ListViewItem
        Dim cIP As String

        ' Item(0) throws if nothing is selected in lvlevel2.
        itm = frmMain.lvlevel2.SelectedItems.Item(0)
        Me.Text = itm.SubItems.Item(0).Text
        txtHost.Text = itm.SubItems.Item(0).Text
        txtName.Text = itm.SubItems.Item(0).Text & "." & pName

        txtDName.Text = itm.SubItems.Item(2).Text

        ' The filter leaves only the pidx row, so Item(0) below is that row; it is cleared
        ' afterwards so other code sees every row.
        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            cIP = (vdgView.Item(0).Item("IP").ToString)
            lblHost.Text = cIP
        End If
        vdgView.RowFilter = ""

        txtHost.Focus()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Dim fg As Boolean = False
        Dim cIP As String
        Dim cName As String, [cType] As String, cData As String
        Dim cHost As String
        Dim sp() As String
        Dim t3 As String = ""

        cName = Trim(txtHost.Text)
        cData = Trim(txtDName.Text)
        [cType] = "PTR(포인터)"

        ' Entries in the host field are stored as name|type|data.
        t3 = cName & "|" & [cType] & "|" & cData

        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            cHost = (vdgView.Item(0).Item("host").ToString)
            If cHost <> "" Then
                sp = Split(cHost, Chr(18))

                With frmMain
                    Dim itm As ListViewItem
                    itm = .lvlevel2.SelectedItems.Item(0)
                    If itm.Tag.ToString <> "" Then
                        itm.SubItems(2).Text = cData
                        sp = Split(cHost, Chr(18))
                        ' Tag holds a one-based position, so Tag "3" replaces sp(2).
                        sp(Val(itm.Tag) - 1) = t3

                        vdgView.Item(0).Item("host") = Join(sp, Chr(18))
                    End If

                End With
            End If
        End If
        vdgView.RowFilter = ""

        Me.Close()
    End Sub
End Class
