''' <summary>
''' Manages the one drive letter held in the shared pDrive. Loading lists pDrive if it is set and
''' enables buttons to match. Add and Edit open frmDiskmgrDriveAdd or frmDiskmgrDriveID and pass an
''' OK or Yes from them on as OK. Delete clears pDrive after a Yes in the confirmation box. The OK
''' button, like Cancel, returns Cancel, so callers see OK only after Add, Edit or Delete succeeds.
''' </summary>
Public Class frmDiskmgrDrive

    Private Sub frmDiskmgrDrive_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = pDrive & "드라이브 문자 및 경로를 변경 하십시오."
        lstDrive.Items.Clear()
        ' An empty pDrive means no letter is assigned, so only Add is offered; otherwise the
        ' single letter can be edited or removed but not added.
        If pDrive = "" Then
            btnAdd.Enabled = True
            btnEdit.Enabled = False
            btnDel.Enabled = False
        Else
            lstDrive.Items.Add(pDrive)
            btnAdd.Enabled = False
            btnEdit.Enabled = True
            btnDel.Enabled = True
        End If
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        Dim ru As DialogResult
        If lstDrive.Items.Count < 1 Then Exit Sub
        ' Edit and Delete act only while the list's one item is selected; otherwise the click does
        ' nothing.
        If lstDrive.SelectedIndex < 0 Then Exit Sub
        ru = frmDiskmgrDriveID.ShowDialog(Me)
        If ru = Windows.Forms.DialogResult.OK Or ru = Windows.Forms.DialogResult.Yes Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
    End Sub

    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        Dim ytext As String
        Dim iru As Integer
        If lstDrive.Items.Count < 1 Then Exit Sub
        If lstDrive.SelectedIndex < 0 Then Exit Sub

        ytext = "볼륨의 드라이브 문자를 변경하면 프로그램을 더 이상 실행 하지 못할 수도 있습니다. 이 드라이브 문자를 변경하기겠습니까?"
        iru = MsgBox(ytext, MsgBoxStyle.YesNo Or MsgBoxStyle.Critical, "디스크 관리")
        If iru = MsgBoxResult.Yes Then
            ' The letter is cleared only after Yes, and OK closes the form so the caller can react
            ' to the empty pDrive.
            pDrive = ""
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Dim ru As DialogResult
        ru = frmDiskmgrDriveAdd.ShowDialog(Me)
        If ru = Windows.Forms.DialogResult.OK Or ru = Windows.Forms.DialogResult.Yes Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub
End Class
