''' <summary>
''' Edits binary data held in frmMain.lvEx row pRow as spaced hex pairs, and shows the "(길이가 0인
''' 이진값)" placeholder as an empty box.
''' </summary>
Public Class frmEdit2

    ' 선택된 값의 이름과 데이터 (16진수 바이트)
    Private Sub frmEdit2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vStr As String
        txtName.Text = frmMain.lvEx.Items(pRow).SubItems(0).Text
        vStr = frmMain.lvEx.Items(pRow).SubItems(2).Text
        If vStr = "(길이가 0인 이진값)" Then
            vStr = ""
        End If
        txtData.Text = vStr
    End Sub

    ' 목록 형식으로: 두 자리씩 띄어 쓴 16진수, 비어 있으면 (길이가 0인 이진값)
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vHex, vData As String
        Dim i As Integer
        vHex = LCase(Replace(Replace(txtData.Text, vbCrLf, ""), " ", ""))
        vData = ""
        ' Line breaks and spaces are dropped and letters lowered, then each two-character slice is
        ' taken, with a lone last digit padded with 0: "A0B" gives "a0 0b". If nothing is left,
        ' the placeholder is written instead.
        For i = 1 To Len(vHex) Step 2
            vData = vData & " " & Microsoft.VisualBasic.Right("0" & Mid(vHex, i, 2), 2)
        Next
        If vData = "" Then
            vData = "(길이가 0인 이진값)"
        Else
            vData = Mid(vData, 2)
        End If
        frmMain.lvEx.Items(pRow).SubItems(2).Text = vData
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
