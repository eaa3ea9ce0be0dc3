''' <summary>
''' Dialog that edits a pipe-separated string of "0"/"1" flags stored in
''' frmMain.btnWeb23LogType.Tag, with one flag per log field. Load splits that string and checks
''' item i of chkList from flag i. OK rebuilds the string from the check states in list order and
''' writes it back. Flag positions depend only on the order of tmpCol, so reordering or inserting
''' entries there shifts the meaning of every stored flag after that point.
''' </summary>
Public Class frmWeb23Type
    Private Sub frmWeb23Type_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmWeb23Type_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmpType As String
        Dim tmpArray() As String
        Dim tmpCol() As String
        Dim tempCount As Integer
        Dim i As Integer
        ' A Tag that was never set converts to Nothing, and Nothing = "" is True in VB, so the
        ' default below applies then too.
        tmpType = frmMain.btnWeb23LogType.Tag
        ' The default holds 22 flags, one per tmpCol entry.
        If tmpType = "" Then tmpType = "1|1|1|1|0|0|1|1|1|1|1|1|1|1|0|0|1|0|0|1|0|0"
        tmpArray = Split(tmpType, "|")
        tmpCol = New String() {"날짜( date)", "시간( time)", "클라이언트 IP주소( c-ip)", "사용자 이름( cs-username)", "서비스 이름( s-sitename)", _
                 "서버 이름( s-computername)", "서버 IP 주소( s-ip)", "서버 포트( s-port)", "방법( cs-method)", "URI 스템( cs-uri-stem)", _
                 "URI 쿼리( cs-uri-query)", "프로토콜 상태( sc-status)", "프로토콜 하위 상태( sc-substatus)", "Win32 상태( sc-win32-status)", "보낸 바이트 수( sc-bytes)", _
                 "받은 바이트 수( cs-bytes)", "걸린 시간( time-taken)", "프로토콜 버전( cs-version)", "호스트( cs-host)", " 사용자 에이전트( cs(User-Agent))", _
                 "쿠키( cs(Cookie))", "참조페이지( cs(Referer))"}
        tempCount = tmpCol.Length
        chkList.Items.Clear()
        For i = 0 To tempCount - 1
            ' A stored string shorter than the field list leaves the remaining fields unchecked,
            ' and surplus flags are ignored.
            If i >= tmpArray.Length Then
                chkList.Items.Add(tmpCol(i), False)
            Else
                ' Only an exact "0" unchecks, so any other value checks its item; "1||0" checks
                ' the first two fields and unchecks the third.
                If tmpArray(i) = "0" Then
                    chkList.Items.Add(tmpCol(i), False)
                Else
                    chkList.Items.Add(tmpCol(i), True)
                End If
            End If
        Next
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim tmpType As String
        Dim tmpCount As Integer
        Dim i As Integer
        tmpType = ""
        tmpCount = chkList.Items.Count
        For i = 0 To tmpCount - 1
            If chkList.GetItemChecked(i) = True Then
                ' Each item appends its flag plus a pipe, so checked, unchecked, checked gives
                ' "1|0|1|".
                tmpType = tmpType & "1|"
            Else
                tmpType = tmpType & "0|"
            End If
        Next
        ' This drops the trailing pipe to give "1|0|1". The guard avoids calling Left with length
        ' -1 when the list is empty.
        If tmpType <> "" Then tmpType = Microsoft.VisualBasic.Left(tmpType, Len(tmpType) - 1)
        ' Only OK writes the Tag, so Cancel leaves the stored flags unchanged.
        frmMain.btnWeb23LogType.Tag = tmpType
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
