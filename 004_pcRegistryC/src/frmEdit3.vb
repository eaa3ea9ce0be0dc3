''' <summary>
''' Edits a DWORD or QWORD value of frmMain.lvEx row pRow, chosen by column 1, and shows the number
''' in hex or decimal as rdoHex says. funData parses the box in the base it was last shown in, and
''' subBase redisplays it in the newly chosen base, so a switch converts the number rather than
''' reinterpreting the text.
''' </summary>
Public Class frmEdit3
    Dim vHex As Boolean         ' txtData가 16진수인지
    Dim vDigits As Integer      ' 16진수 자릿수: REG_DWORD 8, REG_QWORD 16

    ' 선택된 값의 이름과 데이터: "0x0000000a (10)"의 괄호 안 10진수
    Private Sub frmEdit3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim vStr As String
        txtName.Text = frmMain.lvEx.Items(pRow).SubItems(0).Text
        vStr = frmMain.lvEx.Items(pRow).SubItems(2).Text
        If frmMain.lvEx.Items(pRow).SubItems(1).Text = "REG_QWORD" Then
            vDigits = 16
            Me.Text = "QWORD(64비트) 값 편집"
        Else
            vDigits = 8
            Me.Text = "DWORD(32비트) 값 편집"
        End If
        vHex = False
        ' Takes the text after the first "(" without ")", so "0x0000000a (10)" loads "10". With no
        ' "(" the whole text is kept.
        txtData.Text = Replace(Mid(vStr, InStr(vStr, "(") + 1), ")", "")
        subBase()
    End Sub

    ' 단위 바꾸기
    Private Sub rdoHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoHex.CheckedChanged
        subBase()
    End Sub

    Private Sub subBase()
        ' funData must run before vHex changes, since it parses in the old base: "10" is read as
        ' decimal and then shown as "a".
        Dim vData As ULong = funData()
        vHex = rdoHex.Checked
        If vHex Then
            txtData.MaxLength = vDigits
            txtData.Text = vData.ToString("x")
        Else
            txtData.MaxLength = If(vDigits = 8, 10, 20)
            txtData.Text = vData.ToString
        End If
    End Sub

    Private Function funData() As ULong
        Dim vData As ULong
        ' Text that fails to parse, an empty box included, reads as 0.
        If vHex Then
            ULong.TryParse(txtData.Text, Globalization.NumberStyles.HexNumber, Nothing, vData)
        Else
            ULong.TryParse(txtData.Text, vData)
        End If
        ' DWORD 범위를 넘는 값은 읽지 못한 값과 같이 0
        If vDigits = 8 And vData > UInteger.MaxValue Then vData = 0
        funData = vData
    End Function

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim vData As ULong = funData()
        ' x8 pads to at least eight hex digits, and a QWORD above 32 bits prints all of its
        ' digits.
        frmMain.lvEx.Items(pRow).SubItems(2).Text = "0x" & vData.ToString("x8") & " (" & vData & ")"
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
