Partial Module modName
    Public pDirTitle As String
    Public pDir As String
    Public pDiskType As String
    Public pDiskUnit As String
    Public pDrive As String
    Public pVolum As String
    Public pFat As String
    Public pOpenMode As Boolean
    ''' <summary>
    ''' frmMain shows this with pDiskUnit for an added disk, so 20 and "GB" give "20 GB".
    ''' </summary>
    Public pDiskSize As Single
    Public pConsoleMem As Single
    ''' <summary>
    ''' The dgDisk row index for frmDiskmgrDiskFirstSet, or -1 when no row is selected.
    ''' </summary>
    Public pDiskSel As Integer
End Module
