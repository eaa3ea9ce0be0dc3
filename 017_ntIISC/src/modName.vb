Partial Module modName
    Public pData As String
    Public pData2 As String
    Public pModeEdit As Boolean
    Public vSpl0 As String = "|"
    Public vSpl1 As String = Chr(19)
    Public vMimeS() As String

    ''' <summary>
    ''' Checks a new web or FTP site's name and path; says what is missing or taken under vCaption.
    ''' </summary>
    Public Function funSiteAddCheck(ByVal vSite As String, ByVal vDir As String, ByVal vCaption As String) As Boolean
        If vSite = "" Then
            MsgBox("사이트 이름을 지정해야 합니다.", MsgBoxStyle.Exclamation, vCaption)
        ElseIf Not IsNothing(frmMain.tvLeft.Nodes(0).Nodes(1).Nodes(vSite)) Then
            MsgBox("이 이름을 가진 사이트가 이미 있습니다.", MsgBoxStyle.Exclamation, vCaption)
        ElseIf Trim(vDir) = "" Then
            MsgBox("이 사이트의 실제 경로를 지정해야 합니다.", MsgBoxStyle.Exclamation, vCaption)
        Else
            Return True
        End If
        Return False
    End Function
End Module
