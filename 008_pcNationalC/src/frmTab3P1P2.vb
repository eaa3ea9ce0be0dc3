''' <summary>
''' Edits the keyboard-layout choice held by the node selected in frmTab3P1.tvP1, and that node's
''' Tag is the only state it shares. On load the Tag's "|"-separated flags set three radio buttons
''' in the order rdoKey1, rdoKey2, rdoKey3. OK writes the buttons back in the same order as "1" or
''' "0" and closes, while Cancel closes without touching the Tag. The selected node must have a
''' grandparent, because the title reads SelectedNode.Parent.Parent.
''' </summary>
Public Class frmTab3P1P2

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmTab3P1P2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim varVal() As String
        Dim I As Integer
        Dim Key As String, blKey() As RadioButton

        '입력 언어 - 키보드 레이아웃
        lblTitle.Text = frmTab3P1.tvP1.SelectedNode.Parent.Parent.Text & " - " & frmTab3P1.tvP1.SelectedNode.Text

        ' Same tag layout as frmTab3P1P2B: one "|"-separated flag per control, in this order.
        Key = CStr(frmTab3P1.tvP1.SelectedNode.Tag)
        blKey = New RadioButton() {rdoKey1, rdoKey2, rdoKey3}
        If Key <> "" Then
            varVal = Split(Key, "|")
            For I = 0 To varVal.Length - 1
                ' Flags beyond the third are ignored. If there are fewer than three, the remaining
                ' buttons keep the state the designer gave them.
                If I >= blKey.Length Then Return
                ' Val gives 0 for text that is not numeric, so only a slot reading 1 checks its
                ' button.
                blKey(I).Checked = (Val(varVal(I)) = 1)
            Next
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim I As Integer
        Dim Key As String, blKey() As RadioButton

        blKey = New RadioButton() {rdoKey1, rdoKey2, rdoKey3}
        Key = ""
        For I = 0 To blKey.Length - 1
            If blKey(I).Checked Then
                Key = Key & "1|"
            Else
                Key = Key & "0|"
            End If
        Next
        ' Drops the trailing "|". For example, with only the middle button checked the result is
        ' "0|1|0".
        Key = Microsoft.VisualBasic.Left(Key, Microsoft.VisualBasic.Len(Key) - 1)

        frmTab3P1.tvP1.SelectedNode.Tag = Key
        Me.Close()
    End Sub
End Class
