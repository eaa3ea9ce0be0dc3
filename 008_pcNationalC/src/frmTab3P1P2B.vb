''' <summary>
''' Edits a five-field flag string kept in the Tag of the node selected in frmTab3P1's tree view
''' tvP1. On load, the Tag is split on "|", and each field sets one of three radio buttons and two
''' check boxes in a fixed order. OK rebuilds the string as "1" or "0" per control in that same
''' order, writes it back to the Tag and closes. Cancel closes without touching the Tag. Both load
''' and OK expect a node to be selected in tvP1.
''' </summary>
Public Class frmTab3P1P2B

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmTab3P1P2B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim varVal() As String
        Dim I As Integer, J As Integer
        Dim blAns As CheckBox, rdoAns As RadioButton
        Dim Key As String, blKey() As Control

        Key = CStr(frmTab3P1.tvP1.SelectedNode.Tag)
        blKey = New Control() {rdoKey1, rdoKey2, rdoKey3, chkKey4, chkKey5}
        If Key <> "" Then
            varVal = Split(Key, "|")
            J = varVal.Length
            For I = 0 To J - 1
                ' Fields past the fifth are ignored. If there are fewer fields, the remaining
                ' controls keep their designer state.
                If I >= blKey.Length Then Return
                If TypeOf blKey(I) Is RadioButton Then
                    rdoAns = DirectCast(blKey(I), RadioButton)
                    ' Val returns 0 for text that is not numeric, so only a field reading as 1
                    ' checks the control.
                    If Val(varVal(I)) = 1 Then
                        rdoAns.Checked = True
                    Else
                        rdoAns.Checked = False
                    End If
                ElseIf TypeOf blKey(I) Is CheckBox Then
                    blAns = DirectCast(blKey(I), CheckBox)
                    If Val(varVal(I)) = 1 Then
                        blAns.Checked = True
                    Else
                        blAns.Checked = False
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim I As Integer, J As Integer
        Dim blAns As CheckBox, rdoAns As RadioButton
        Dim Key As String, blKey() As Control

        blKey = New Control() {rdoKey1, rdoKey2, rdoKey3, chkKey4, chkKey5}
        Key = ""
        J = blKey.Length
        For I = 0 To J - 1
            If TypeOf blKey(I) Is RadioButton Then
                rdoAns = DirectCast(blKey(I), RadioButton)
                If rdoAns.Checked Then
                    Key = Key & "1|"
                Else
                    Key = Key & "0|"
                End If
            ElseIf TypeOf blKey(I) Is CheckBox Then
                blAns = DirectCast(blKey(I), CheckBox)
                If blAns.Checked Then
                    Key = Key & "1|"
                Else
                    Key = Key & "0|"
                End If
            End If

        Next

        If Key <> "" Then
            ' This drops the trailing "|". For example, with the first radio and the fifth box
            ' checked, the result is "1|0|0|0|1".
            Key = Microsoft.VisualBasic.Left(Key, Microsoft.VisualBasic.Len(Key) - 1)
        End If

        frmTab3P1.tvP1.SelectedNode.Tag = Key
        Me.Close()
    End Sub
End Class
