Partial Module modName
    Public pData As String
    Public pData2 As String
    Public pModeEdit As Boolean
    Public vSpl0 As String = "|"
    Public vSpl1 As String = Chr(19)
    Public vMimeS() As String
End Module
