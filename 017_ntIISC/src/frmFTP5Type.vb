''' <summary>
''' Keeps the chosen FTP W3C log fields in frmMain.btnFTP5LogType.Tag as "|"-separated flags, as
''' frmWeb23Type does for the web site's log.
''' </summary>
Public Class frmFTP5Type
    Private Sub frmFTP5Type_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
    Private Sub frmFTP5Type_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim tmpType As String
        Dim tmpArray() As String
        Dim tmpCol() As String
        Dim i As Integer
        tmpType = frmMain.btnFTP5LogType.Tag
        ' With no saved Tag, these 22 defaults are used, paired with tmpCol by position. A Tag of
        ' Nothing also compares equal to "" in Visual Basic, so it gets the defaults too.
        If tmpType = "" Then tmpType = "1|1|1|1|0|0|1|1|1|1|1|1|1|1|0|0|1|0|0|1|0|0"
        tmpArray = Split(tmpType, "|")
        tmpCol = New String() {"날짜( date)", "시간( time)", "클라이언트 IP 주소( c-ip)", "클라이언트 포트( c-port)", "사용자 이름( cs-username)", _
                 "서비스 이름( s-sitename)", "서버 이름( s-computername)", "서버 IP 주소( s-ip)", "서버 포트( s-port)", "방법( cs-method)", _
                 "URI 스템( cs-uri-stem)", "FTP 상태( sc-status)", "Win32 상태( sc-win32-status)", "FTP 하위 상태( sc-substatus)", "보낸 바이트 수( sc-bytes)", _
                 "받은 바이트 수( cs-bytes)", "걸린 시간( time-taken)", "호스트( cs-host)", "프로토콜 버전( cs-version)", "세션 ID( x-session)", _
                 "전체 경로( x-fullpath)", "정보( x-debug)"}
        chkList.Items.Clear()
        For i = 0 To tmpCol.Length - 1
            ' Any slot other than "0" checks its field. A saved list shorter than 22 leaves the
            ' remaining fields unchecked; for example, "1|0" checks only 날짜.
            chkList.Items.Add(tmpCol(i), i < tmpArray.Length AndAlso tmpArray(i) <> "0")
        Next
    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        Dim tmpType As String = ""
        ' Writes one flag per list item, in list order and joined by "|". The saved Tag therefore
        ' always has one slot per field, which is 22 here.
        For i As Integer = 0 To chkList.Items.Count - 1
            If tmpType <> "" Then tmpType &= "|"
            tmpType &= IIf(chkList.GetItemChecked(i), "1", "0")
        Next
        frmMain.btnFTP5LogType.Tag = tmpType
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
