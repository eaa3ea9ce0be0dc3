Public Class frmWebBindAdd

    Private Sub frmWebBindAdd_FormClosing(ByVal sender As Object, _
                                          ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub frmWebBindAdd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Add mode starts on http and all IPs. Edit mode then overwrites these defaults.
        comBind.SelectedIndex = 0
        comIP.SelectedIndex = 0
        ' 이 폼이 편집 모드로 실행되면
        If pModeEdit Then
            ' 선택한 항목을 결정합니다.
            Dim myItem As ListViewItem = frmWebBind.lvWebBind.SelectedItems.Item(0)

            Me.Text = "사이트 바인딩 편집"

            ' 종류 선택
            comBind.SelectedItem = myItem.SubItems(0).Text

            If (myItem.SubItems(3).Text = "*") Then
                comIP.SelectedIndex = 0
            Else
                ' comIP is not a drop-down list, so an address missing from its items still shows
                ' as text.
                comIP.Text = myItem.SubItems(3).Text
            End If

            ' The "Type" should not be editable so disable it
            comBind.Enabled = False
            ' Set the "Port" to the existing value
            txtPort.Text = myItem.SubItems(2).Text
            txtHost.Text = myItem.SubItems(1).Text
        Else
            Me.Text = "사이트 바인딩 추가"
            comBind.Enabled = True
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, _
                                ByVal e As System.EventArgs) Handles btnOk.Click
        Dim selBind As String = comBind.SelectedItem
        Dim selIP As String = comIP.Text
        Dim selPort As Integer
        Dim selHost As String

        ' The "all unspecified" entry is stored as "*". Load maps "*" back to index 0, so this
        ' text must match the first comIP item.
        If selIP = "지정하지 않은 모든 IP" Then
            selIP = "*"
        End If

        ' Get values for the port and host name
        selPort = Val(txtPort.Text)
        selHost = Trim(txtHost.Text)

        ' Create the value to be used in the "Add" or "Edit" to replace the contents
        Dim newItemPath As String
        newItemPath = selBind & "|" & selHost & "|" & selPort & "|" & selIP & "|"

        ' Get the number of entries in the listview
        Dim cntItems As Integer
        cntItems = frmWebBind.lvWebBind.Items.Count

        ' If we are in "Edit" mode, get the existing item
        If pModeEdit = True Then
            ' Get currently selected item
            Dim exItem As ListViewItem = frmWebBind.lvWebBind.SelectedItems.Item(0)

            ' Compare the new path to all other items except the current one
            Dim i As Integer
            For i = 0 To cntItems - 1
                Dim curItem As ListViewItem = frmWebBind.lvWebBind.Items.Item(i)

                ' Skipping the edited binding keeps an unchanged save from matching itself.
                If exItem.Index <> i Then
                    ' Type is not compared, so an https binding on the same IP, port and host as
                    ' an http one is refused. And evaluates all three tests.
                    If selHost = curItem.SubItems(1).Text _
                       And selPort = curItem.SubItems(2).Text _
                       And selIP = curItem.SubItems(3).Text Then
                        MsgBox("이 사이트에 이 IP 주소, 포트 및 호스트 이름 조합을 사용하는 바인딩이 이미 있습니다. 고유한 바인딩을 지정하십시오.", MsgBoxStyle.Exclamation, "사이트 바인딩 편집")
                        Exit Sub
                    End If
                End If

            Next i

            ' Change each sub item with new value if checks out okay
            Dim arrPath() As String = Split(newItemPath, "|")

            ' Replace the extisting values with the new ones
            Dim y As Integer
            ' Process each column setting the value based off the "arrPath" array
            For y = 0 To exItem.SubItems.Count - 1
                ' The item must not have more subitems than arrPath has elements.
                exItem.SubItems(y).Text = arrPath(y)
            Next y
        Else
            ' compare new port against existing ones
            Dim i As Integer
            For i = 0 To cntItems - 1

                Dim curItem As ListViewItem = frmWebBind.lvWebBind.Items.Item(i)
                If selHost = curItem.SubItems(1).Text _
                   And selPort = curItem.SubItems(2).Text _
                   And selIP = curItem.SubItems(3).Text Then
                    MsgBox("이 사이트에 이 IP 주소, 포트 및 호스트 이름 조합을 사용하는 바인딩이 이미 있습니다. 고유한 바인딩을 지정하십시오.", MsgBoxStyle.Exclamation, "사이트 바인딩 추가")
                    Exit Sub
                End If
            Next i


            ' Not in "Edit" mode so just add the site as a new entry
            ' If not there, add it
            Dim newItem As New ListViewItem(Split(newItemPath, "|"))
            frmWebBind.lvWebBind.Items.Add(newItem)
        End If

        ' Close the dialog
        Me.Close()

    End Sub
End Class
