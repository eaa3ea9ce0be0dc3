Partial Module modName
    ''' <summary>
    ''' These are public module fields, so every form in this program reads and writes the same
    ''' values.
    ''' </summary>
    Public pData1 As String
    Public pData2 As String
    Public pKeySQ As String
End Module
