''' <summary>
''' Dialog that adds a custom HTTP response header row to frmMain.lvWeb17 or edits the selected one.
''' On load, the mode comes from modName.pName: text there means edit, with the fields prefilled; an
''' empty value means add. Both text boxes re-check on each change, so OK is enabled only while the
''' name and value both hold non-blank text. On OK, the dialog rejects a duplicate name. It then
''' appends a new row or overwrites the selected one and sets DialogResult to close.
''' </summary>
Public Class frmWeb17Add

    '편집모드(추가/편집)
    Private vEditMode As String


    '처음 로드
    Private Sub frmWeb17Add_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If modName.pName <> "" Then
            '편집모드(추가/편집)
            vEditMode = "편집"
            Me.Text = "사용자 지정 HTTP 응답 헤더 편집"
            Me.txtName.Text = modName.pName
            Me.txtValue.Text = modName.pData
        Else
            '편집모드(추가/편집)
            vEditMode = "추가"
            Me.Text = "사용자 지정 HTTP 응답 헤더 추가"
            Me.txtName.Text = ""
            Me.txtValue.Text = ""
        End If

    End Sub

    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Call subTextCheck()
    End Sub

    Private Sub txtValue_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtValue.TextChanged
        Call subTextCheck()
    End Sub

    '텍스트가 입력되었는지 확인
    Private Sub subTextCheck()
        ' Trim makes whitespace-only input count as empty. And evaluates both sides, which is
        ' harmless here.
        If Trim(Me.txtName.Text) <> "" And Trim(Me.txtValue.Text) <> "" Then
            Me.btnOk.Enabled = True
        Else
            Me.btnOk.Enabled = False
        End If
    End Sub

    '취소 버튼 클릭
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Setting DialogResult closes a modal dialog without any explicit Close call.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    '확인 버튼 클릭
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim i As Integer, cnt As Integer
        Dim name As String
        Dim value As String

        name = Trim(Me.txtName.Text)
        value = Trim(Me.txtValue.Text)

        cnt = frmMain.lvWeb17.Items.Count

        If vEditMode = "추가" Then
            '같은거 있나 확인
            If cnt > 0 Then
                For i = 0 To cnt - 1
                    ' Names match by exact, case-sensitive comparison of the first column.
                    If frmMain.lvWeb17.Items(i).SubItems(0).Text = name Then
                        MsgBox("이 이름을 가진 헤더가 이미 있습니다.", MsgBoxStyle.Critical, "사용자 지정 HTTP 응답 헤더 " & vEditMode)
                        Return
                    End If
                Next
            End If

            Dim xArr_Web17 As String() = New String(2) {}

            xArr_Web17(0) = name
            xArr_Web17(1) = value
            ' The third column gets the same fixed text for every added or edited row.
            xArr_Web17(2) = "로컬"

            Dim xWeb17 As System.Windows.Forms.ListViewItem
            xWeb17 = New System.Windows.Forms.ListViewItem(xArr_Web17)

            frmMain.lvWeb17.Items.Add(xWeb17)

            Me.DialogResult = Windows.Forms.DialogResult.OK
        Else
            '같은거 있나 확인
            If cnt > 0 Then
                For i = 0 To cnt - 1
                    ' The selected row's own name is excluded, so keeping a name passes. Renaming
                    ' to another row's existing name is still rejected.
                    If frmMain.lvWeb17.Items(i).SubItems(0).Text = name And _
                        frmMain.lvWeb17.Items(i).SubItems(0).Text <> frmMain.lvWeb17.SelectedItems(0).SubItems(0).Text Then
                        MsgBox("이 이름을 가진 헤더가 이미 있습니다.", MsgBoxStyle.Critical, "사용자 지정 HTTP 응답 헤더 " & vEditMode)
                        Return
                    End If
                Next
            End If

            Dim xArr_Web17 As String() = New String(2) {}

            xArr_Web17(0) = name
            xArr_Web17(1) = value
            xArr_Web17(2) = "로컬"

            Dim xWeb17 As System.Windows.Forms.ListViewItem
            ' The selected row is changed in place. Edit mode needs a selection, because
            ' SelectedItems(0) throws when none exists.
            xWeb17 = frmMain.lvWeb17.SelectedItems(0)
            xWeb17.SubItems(0).Text = xArr_Web17(0)
            xWeb17.SubItems(1).Text = xArr_Web17(1)
            xWeb17.SubItems(2).Text = xArr_Web17(2)

            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
        

    End Sub
End Class
