''' <summary>
''' Dialog that adds or edits one row of frmMain.lvWeb18: a name, a value that must end in ".dll",
''' and a fixed third-column text. On load it chooses add or edit mode by whether pName is empty,
''' and in edit mode it prefills the boxes from pName and pData. Both text boxes call subTextCheck,
''' so OK is enabled only while both hold non-blank text. OK checks the value, refuses duplicate
''' names, then appends a row or overwrites the selected row.
''' </summary>
Public Class frmWeb18Add

    Private vEditMode As String

    Private Sub frmWeb18Add_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' vEditMode set here is read by btnOk_Click to choose between appending and overwriting, and
    ''' to build message box captions.
    ''' </summary>
    Private Sub frmWeb18Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If pName <> "" Then
            vEditMode = "편집"
            Me.Text = "ISAPI 필터 편집"
            txtName.Text = pName
            txtValue.Text = pData
        Else
            vEditMode = "추가"
            Me.Text = "ISAPI 필터 추가"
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

    ''' <summary>
    ''' Both boxes are trimmed, so text of only spaces keeps OK disabled.
    ''' </summary>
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

        ' Only the last four characters of the trimmed value are checked. For example,
        ' "filter.dll" passes, while "filter.dll.bak" is refused and the dialog stays open.
        If Microsoft.VisualBasic.Right(vValue, 4) <> ".dll" Then
            MsgBox("지정한 ISAPI 필터에는 .dll 확장명을 사용해야 합니다.", MsgBoxStyle.Exclamation, "ISAPI 필터 " & vEditMode)
            Exit Sub
        End If

        Dim vItemCt As Integer = frmMain.lvWeb18.Items.Count

        Dim vRowToAdd As System.Windows.Forms.ListViewItem
        Dim vArr() As String

        If vEditMode = "추가" Then 'add new

            'check for duplicates.
            If vItemCt > 0 Then

                ' Any row whose first column exactly equals the new name aborts the add.
                For i As Integer = 0 To vItemCt - 1
                    If frmMain.lvWeb18.Items(i).SubItems(0).Text = vName Then
                        MsgBox("이 이름을 가진 ISAPI 필터가 이미 있습니다.", MsgBoxStyle.Critical, "ISAPI 필터 " & vEditMode)
                        Exit Sub
                    End If
                Next

            End If

            vArr = {vName, vValue, "로컬"}
            vRowToAdd = New ListViewItem(vArr)
            frmMain.lvWeb18.Items().Add(vRowToAdd)

            Me.DialogResult = Windows.Forms.DialogResult.OK

        Else 'edit

            'check for duplicates.
            If vItemCt > 0 Then

                For i As Integer = 0 To vItemCt - 1
                    ' Rows whose name equals the selected row's name are skipped, so an edit that
                    ' keeps its own name passes, while renaming "A" to an existing "B" is refused.
                    ' This needs a selected item in lvWeb18.
                    If frmMain.lvWeb18.Items(i).SubItems(0).Text = vName And Not frmMain.lvWeb18.Items(i).SubItems(0).Text = frmMain.lvWeb18.SelectedItems(0).SubItems(0).Text Then
                        MsgBox("이 이름을 가진 ISAPI 필터가 이미 있습니다.", MsgBoxStyle.Critical, "ISAPI 필터 " & vEditMode)
                        Exit Sub
                    End If
                Next

            End If


            vArr = {vName, vValue, "로컬"}
            ' Edits the selected item in place, so the row keeps its position in the list.
            With frmMain.lvWeb18.SelectedItems(0)
                .SubItems(0).Text = vArr(0)
                .SubItems(1).Text = vArr(1)
                .SubItems(2).Text = vArr(2)
            End With

            Me.DialogResult = Windows.Forms.DialogResult.OK

        End If

    End Sub
End Class
