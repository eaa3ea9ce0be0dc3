''' <summary>
''' Lets the user choose one of three radio options, stored as 0, 1 or 2 in the third pipe-delimited
''' field of pData; the choice is preselected from pData on load and written back on OK.
''' </summary>
Public Class frmOffSet
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub frmOffSet_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmOffSet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        rdo1.Checked = True
        If pData <> "" Then
            Dim str() As String = Split(pData, "|")
            If str.Length > 2 Then
                ' Val turns non-numeric text into 0, so a third field of "x" selects rdo1, and any
                ' other number, such as 5, selects rdo3.
                If Val(str(2)) = 0 Then
                    rdo1.Checked = True
                ElseIf Val(str(2)) = 1 Then
                    rdo2.Checked = True
                Else
                    rdo3.Checked = True
                End If
            End If
        End If
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim str, pD() As String
        Dim Value As String = 0
        str = pData
        If rdo2.Checked Then
            Value = "1"
        ElseIf rdo3.Checked Then
            Value = "2"
        Else
            Value = "0"
        End If
        ' An empty pData falls back to "0|1|0" so that a third field exists to overwrite.
        If str = "" Then str = "0|1|0"
        pD = Split(str, "|")
        ' Only the third field changes, so "4|7|0" with rdo3 checked becomes "4|7|2".
        pD(2) = Value
        pData = Join(pD, "|")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
