''' <summary>
''' Dialog that adds or edits one row of frmMain.lvWeb19: a name, a content type written as
''' type/subtype, and a fixed third-column text. On load it chooses add or edit mode by whether
''' pName is empty, and when editing it prefills the boxes from pName and pData. OK is enabled only
''' while both trimmed boxes hold text. On OK the input is checked, duplicate names are refused, and
''' a row is appended or the selected row is rewritten. Rows written here get a Tag of "new" or
''' "edit" depending on the mode.
''' </summary>
Public Class frmWeb19Add

    Private vEditMode As String

    Private Sub frmWeb19Add_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmWeb19Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If pName <> "" Then
            vEditMode = "편집"
            Me.Text = "MIME 형식 편집"
            txtName.Text = pName
            txtValue.Text = pData
        Else
            vEditMode = "추가"
            Me.Text = "MIME 형식 추가"
            txtName.Text = ""
            txtValue.Text = ""
        End If

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        subTextCheck()
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        subTextCheck()
    End Sub

    Private Sub subTextCheck()
        If Trim(txtName.Text) <> "" And Trim(txtValue.Text) <> "" Then
            btnOk.Enabled = True
        Else
            btnOk.Enabled = False
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click

        Dim vName As String = Trim(txtName.Text)
        Dim vValue As String = Trim(txtValue.Text)

        ' Repeats the blank check that subTextCheck applies to the button, and stops without
        ' closing the dialog.
        If vName = "" Or vValue = "" Then
            MsgBox("지정한 MIME 형식이 잘못되었습니다..", MsgBoxStyle.Information, "MIME 형식 " & vEditMode)
            Exit Sub
        End If

        ' InStr is 1-based and returns 0 when "/" is absent, so a slash anywhere passes. For
        ' example, "text/html" and even "/html" are accepted, but "html" is refused.
        If InStr(vValue, "/") < 1 Then
            MsgBox("지정한 MIME 형식이 잘못되었습니다." & vbNewLine & "<content_type>/<content_subtype> 형식이어야 합니다.", MsgBoxStyle.Information, "MIME 형식 " & vEditMode)
            Exit Sub
        End If

        Dim vItemCt As Integer = frmMain.lvWeb19.Items.Count

        Dim vRowToAdd As System.Windows.Forms.ListViewItem
        Dim vArr() As String

        If vEditMode = "추가" Then 'add new

            'check for duplicates.
            If vItemCt > 0 Then

                ' Any row whose first column exactly equals the new name aborts the add.
                For i As Integer = 0 To vItemCt - 1
                    If frmMain.lvWeb19.Items(i).SubItems(0).Text = vName Then
                        MsgBox("이 이름을 가진 MIME 형식이 이미 있습니다.", MsgBoxStyle.Critical, "MIME 형식 " & vEditMode)
                        Exit Sub
                    End If
                Next

            End If

            vArr = {vName, vValue, "로컬"}
            vRowToAdd = New ListViewItem(vArr)
            ' Marks the row as added by this dialog, unlike rows changed in place, which get
            ' "edit".
            vRowToAdd.Tag = "new"
            frmMain.lvWeb19.Items().Add(vRowToAdd)

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Else 'edit

            'check for duplicates.
            If vItemCt > 0 Then

                For i As Integer = 0 To vItemCt - 1
                    ' Skipping rows named like the selected row lets an edit keep its own name.
                    ' This needs a selected item in lvWeb19 while editing.
                    If frmMain.lvWeb19.Items(i).SubItems(0).Text = vName And Not frmMain.lvWeb19.Items(i).SubItems(0).Text = frmMain.lvWeb19.SelectedItems(0).SubItems(0).Text Then
                        MsgBox("이 이름을 가진 MIME 형식이 이미 있습니다.", MsgBoxStyle.Critical, "MIME 형식 " & vEditMode)
                        Exit Sub
                    End If
                Next

            End If

            vArr = {vName, vValue, "로컬"}
            With frmMain.lvWeb19.SelectedItems(0)
                .SubItems(0).Text = vArr(0)
                .SubItems(1).Text = vArr(1)
                .SubItems(2).Text = vArr(2)
                ' Replaces any previous Tag, including "new" from an earlier add.
                .Tag = "edit"
            End With

            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub
End Class
