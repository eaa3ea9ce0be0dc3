' A dialog for adding or editing a record made of a host name and an ordered list of addresses,
' which it writes into lvP3List on frmPropA or frmPropB. The shared pEdit value picks the mode: 0
' and 1 add a new item to frmPropA or frmPropB, and 2 and 3 edit the item selected there. Load
' fills the fields, and the add, delete and move handlers keep the list and the button states in
' step. subOkCheck runs after each change to gate OK. OK joins the addresses with commas into the
' second subitem, so pEdit must be set before the form loads.
Imports System.Windows.Forms
Public Class frmPropNSEdit
    Private Sub frmPropNSEdit_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Disposing on close means the next use of the default instance creates a new form, so
        ' Load runs again and reads the current pEdit.
        Me.Dispose()
    End Sub

    Private Sub frmPropNSEdit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lvsn As ListViewItem
        Dim strtmp As String = ""
        Dim iTmp As Integer
        Dim IPList() As String

        lstIP.Items.Clear()
        ' Modes 0 and 1 start empty. Any other value edits the item selected in frmPropA when it
        ' is 2 and in frmPropB otherwise, so that list must have a selection or SelectedItems(0)
        ' throws.
        If pEdit = 0 Or pEdit = 1 Then
            Me.Text = "새 이름 서버 레코드"
            txtHname.Text = ""
        Else
            If pEdit = 2 Then
                lvsn = frmPropA.lvP3List.SelectedItems(0)
            Else
                lvsn = frmPropB.lvP3List.SelectedItems(0)
            End If

            Me.Text = "이름 서버 레코드 편집"
            txtHname.Text = lvsn.SubItems(0).Text
            strtmp = lvsn.SubItems(1).Text
            If strtmp <> "" Then
                IPList = Split(strtmp, ",")

                For iTmp = 0 To IPList.Length - 1
                    lstIP.Items.Add(IPList(iTmp))
                Next
            End If
        End If
        ' The OK state is computed only after the fields are filled, because edit mode can start
        ' with both fields set.
        Call subOkCheck()
    End Sub


    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim IPval As String = txtIP.Text
        Dim tmpstr As String

        ' Input is ignored only when it is empty or made only of dots and spaces, for example
        ' "..." becomes "". Any other text is added as typed.
        tmpstr = Trim(Replace(IPval, ".", ""))
        If tmpstr <> "" Then
            lstIP.Items.Add(IPval)
            ' The new item is last, so Up is enabled when there is more than one item and Down is
            ' left as it was.
            lstIP.SelectedIndex = lstIP.Items.Count - 1
            txtIP.Text = ""
            btnDel.Enabled = True
            If lstIP.Items.Count = 1 Then
                btnDown.Enabled = False
                btnUp.Enabled = False
            Else
                btnUp.Enabled = True
            End If
        End If
        Call subOkCheck()
    End Sub

    Private Sub lstIP_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstIP.SelectedIndexChanged
        ' With more than one item, Up is enabled when the selection is below the top and Down when
        ' it is above the bottom. With zero or one item both are turned off.
        btnDel.Enabled = (lstIP.SelectedIndex >= 0)
        If lstIP.Items.Count > 1 Then
            If lstIP.SelectedIndex > 0 Then
                btnUp.Enabled = True
            End If
            If lstIP.SelectedIndex < (lstIP.Items.Count - 1) Then
                btnDown.Enabled = True
            End If
        Else
            btnUp.Enabled = False
            btnDown.Enabled = False
        End If
    End Sub

    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click

        If lstIP.Items.Count > 0 Then
            If lstIP.SelectedIndex >= 0 Then
                lstIP.Items.RemoveAt(lstIP.SelectedIndex)
                If lstIP.Items.Count > 0 Then
                    ' After a removal the selection moves to the last remaining item, not to the
                    ' neighbour of the removed one.
                    lstIP.SelectedIndex = lstIP.Items.Count - 1
                Else
                    btnDel.Enabled = False
                    btnDown.Enabled = False
                    btnUp.Enabled = False
                End If
            End If
        End If
        Call subOkCheck()
    End Sub

    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        Dim i As Integer
        Dim IPval As String

        If lstIP.Items.Count > 0 Then
            ' The item is swapped with the one above by removing it and reinserting it one slot
            ' higher, for example from index 2 to 1.
            If lstIP.SelectedIndex > 0 Then
                i = lstIP.SelectedIndex
                IPval = lstIP.Items.Item(i)

                lstIP.Items.RemoveAt(i)
                lstIP.Items.Insert(i - 1, IPval)
                lstIP.SelectedIndex = i - 1
                If (i - 1) = 0 Then btnUp.Enabled = False
            End If
        End If
    End Sub

    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        Dim i As Integer
        Dim nLen As Integer
        Dim IPval As String

        If lstIP.Items.Count > 0 Then
            nLen = lstIP.Items.Count

            ' nLen is taken before the removal. With 3 items, moving index 1 to 2 disables Down
            ' because 2 equals nLen - 1.
            If lstIP.SelectedIndex < nLen - 1 Then
                i = lstIP.SelectedIndex
                IPval = lstIP.Items.Item(i)

                lstIP.Items.RemoveAt(i)
                lstIP.Items.Insert(i + 1, IPval)
                lstIP.SelectedIndex = i + 1

                If (i + 1) = (nLen - 1) Then btnDown.Enabled = False
            End If
        End If
    End Sub

    Private Sub subOkCheck() Handles txtHname.TextChanged
        ' OK is disabled while no address is listed or the host name is empty; the dialog needs both.
        If lstIP.Items.Count < 1 Or Trim(txtHname.Text) = "" Then
            btnOk.Enabled = False
        Else
            btnOk.Enabled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim HostName As String = Trim(txtHname.Text)
        Dim IPlen As Integer
        Dim iLoop As Integer
        Dim lvsn As ListViewItem
        Dim lvss As String()
        Dim IPstring As String = ""

        IPlen = lstIP.Items.Count

        If IPlen < 1 Then
            Exit Sub
        End If

        ' Each address is followed by a comma and the last one is trimmed off below, so "a" and
        ' "b" give "a,b". IPlen is at least 1 here, so the trim never gets a negative length.
        For iLoop = 0 To IPlen - 1
            IPstring = IPstring + lstIP.Items.Item(iLoop).ToString + ","
        Next

        IPstring = Microsoft.VisualBasic.Left(IPstring, Len(IPstring) - 1)
        ReDim lvss(1)
        lvss(0) = HostName
        lvss(1) = IPstring
        ' New items are tagged "new" and appended. Edits overwrite both subitems of the selected
        ' item in place.
        If pEdit = 0 Then
            lvsn = New ListViewItem(lvss)

            lvsn.Tag = "new"
            frmPropA.lvP3List.Items.Add(lvsn)
        ElseIf pEdit = 1 Then
            lvsn = New ListViewItem(lvss)

            lvsn.Tag = "new"
            frmPropB.lvP3List.Items.Add(lvsn)
        ElseIf pEdit = 2 Then
            lvsn = frmPropA.lvP3List.SelectedItems(0)
            lvsn.SubItems.Item(0).Text = lvss(0)
            lvsn.SubItems.Item(1).Text = lvss(1)
        ElseIf pEdit = 3 Then
            lvsn = frmPropB.lvP3List.SelectedItems(0)
            lvsn.SubItems.Item(0).Text = lvss(0)
            lvsn.SubItems.Item(1).Text = lvss(1)
        End If
        Close()
    End Sub
End Class
