Partial Module modName
    ''' <summary>
    ''' The records filter frmRecord leaves on OK: "" for all, else "name='x'" and/or "ip='x'", read as a
    ''' RowFilter of vdgView.
    ''' </summary>
    Public pSeek As String
End Module
