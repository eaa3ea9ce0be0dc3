Partial Module modName
    ''' <summary>
    ''' The offline setting "mode|user count|offline setting" handed to frmOffSet and read back from it.
    ''' </summary>
    Public pData As String
End Module
