' Edits one CNAME record of the zone selected in frmMain. Load fills the fields from the selected
' lvlevel2 item, and OK writes the new record back to that item and to the zone's packed record
' string in modName.vdgView.
Option Explicit On

Public Class frmEditCname

    Private Sub frmEditCname_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub


    Private Sub frmEditCname_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lviMain As ListViewItem

        ' An item must be selected in frmMain.lvlevel2, or SelectedItems(0) throws.
        lviMain = frmMain.lvlevel2.SelectedItems(0)

        Me.Text = lviMain.SubItems(0).Text

        txtHost.Text = lviMain.SubItems(0).Text
        txtName.Text = lviMain.SubItems(0).Text & "." & modName.pName
        txtDName.Text = lviMain.SubItems(2).Text

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim DName, Shost, sType, Szone As String
        Dim spv() As String
        Dim lviMain As System.Windows.Forms.ListViewItem

        Dim newline As String = ""
        Shost = Trim(txtHost.Text)
        DName = Trim(txtDName.Text)
        sType = "별칭(CNAME)"
        ' Records use the host|type|target layout, with the type fixed to the CNAME label.
        newline = Shost & "|" & sType & "|" & DName

        ' Narrows the view to the current zone's row, and the filter is cleared again before
        ' closing.
        modName.vdgView.RowFilter = "idx=" & pidx
        If modName.vdgView.Count > 0 Then

            Szone = modName.vdgView.Item(0).Item("host").ToString()
            If Szone <> "" Then
                lviMain = frmMain.lvlevel2.SelectedItems(0)

                If lviMain.Tag.ToString <> "" Then
                    lviMain.SubItems(2).Text = DName
                    spv = Split(Szone, Chr(18))
                    ' The Tag holds the record's 1-based position, so a Tag of "3" replaces
                    ' spv(2), the third Chr(18)-separated record.
                    spv(CInt(Val(lviMain.Tag) - 1)) = newline
                    modName.vdgView.Item(0).Item("host") = Join(spv, Chr(18))
                End If
            End If

        End If
        modName.vdgView.RowFilter = ""

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


End Class
