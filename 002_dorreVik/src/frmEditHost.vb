''' <summary>
''' Edits one host record picked in frmMain.lvlevel2. The record is stored in the "Host" column of
''' the vdgView row whose idx equals pidx, as Chr(18)-separated entries of "|"-separated fields, and
''' the list item's Tag is the entry's 1-based position. Loading fills the boxes from the list item
''' and reads the PTR flag from that entry. Each edit of txtIP revalidates it and toggles OK. OK
''' rebuilds the entry, writes it back, and updates the list's IP column.
''' </summary>
Public Class frmEditHost

    Private Sub frmEditHost_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmEditHost_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lvl As ListViewItem
        Dim vZone As String
        Dim vRecord() As String
        Dim vRecordx() As String

        ' Needs a selected item; with none selected, SelectedItems(0) throws.
        lvl = frmMain.lvlevel2.SelectedItems(0)
        Me.Text = lvl.SubItems(0).Text

        txtHost.Text = lvl.SubItems(0).Text
        txtName.Text = lvl.SubItems(0).Text & "." & pName

        txtIP.Text = lvl.SubItems(2).Text

        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            vZone = vdgView(0)("Host").ToString
            vRecord = Split(vZone, Chr(18))
            ' A Tag of 3 picks vRecord(2); that entry's last field is the PTR flag.
            vRecordx = Split(vRecord(Val(lvl.Tag) - 1), "|")

            If Val(vRecordx(vRecordx.Length - 1)) = 0 Then
                chkPTR.Checked = False
            Else
                chkPTR.Checked = True
            End If
        End If
        ' Clears the filter so later readers of vdgView see every row again.
        vdgView.RowFilter = ""
    End Sub

    Private Sub txtIP_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtIP.TextChanged
        subIPCheck()
    End Sub

    Private Sub subIPCheck()
        Dim vtxtIP As String
        Dim vRecordx() As String
        Dim LenR As Integer
        Dim i As Integer
        Dim ipc As Boolean

        vtxtIP = Trim(txtIP.Text)

        ' Blank text counts as invalid, as in frmNewHost, so OK is disabled.
        ipc = (vtxtIP = "")
        If vtxtIP <> "" Then
            ' Only four dot-separated parts pass; "10.0.0" fails here.
            vRecordx = Split(vtxtIP, ".")
            LenR = vRecordx.Length

            If LenR = 4 Then
                For i = 0 To LenR - 1
                    If Not IsNumeric(vRecordx(i)) OrElse Val(vRecordx(i)) < 0 Or Val(vRecordx(i)) > 255 Then
                        ipc = True
                        Exit For
                    End If
                Next
            Else
                ipc = True
            End If
        End If

        If ipc = False Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vProp As String = ""
        Dim vHostName As String
        Dim vZone As String
        Dim vRecord() As String
        Dim vIP As String
        Dim vPTR As Integer
        Dim vTitle As String
        Dim l As ListViewItem

        vHostName = Trim(txtHost.Text)
        vIP = Trim(txtIP.Text)
        vTitle = "호스트(A)"
        vPTR = 0 : If chkPTR.Checked = True Then vPTR = 1

        If vHostName = "" Then vHostName = "(상위 폴더와 같음)"
        vProp = vHostName & "|" & vTitle & "|" & vIP & "|" & vPTR

        vdgView.RowFilter = "idx=" & pidx
        If vdgView.Count > 0 Then
            vZone = vdgView(0)("host").ToString
            ' An empty stored string leaves the row unchanged.
            If vZone = "" Then
            Else
                vRecord = Split(vZone, Chr(18))
                l = frmMain.lvlevel2.SelectedItems(0)
                If l.Tag.ToString <> "" Then
                    l.SubItems(2).Text = vIP
                    vRecord = Split(vZone, Chr(18))
                    ' Only the entry at Tag's position is replaced, and Join puts the separators
                    ' back.
                    vRecord(Val(l.Tag) - 1) = vProp
                    vdgView(0)("host") = Join(vRecord, Chr(18))
                End If
            End If
        End If
        vdgView.RowFilter = ""

        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
